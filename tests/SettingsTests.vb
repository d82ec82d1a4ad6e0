''' <summary>
''' Checks that Save (Button1) writes the Homunculus and Mercenary settings files and that a new
''' form reads them back, and how flag values and the three-way UseSkillOnly setting pass through a
''' load and a save. Each test starts from WriteLua, so only the copied defaults and the files it
''' names exist.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub SaveWritesBothTabsAndANewFormReadsThemBack()
        WriteLua()
        Using form = ShowForm()
            OnTab(Of NumericUpDown)(form, "H_AggroHP").Value = 80
            Find(Of CheckBox)(form, "H_PVPmode").Checked = True
            OnTab(Of NumericUpDown)(form, "M_AggroDist").Value = 12
            Find(Of CheckBox)(form, "M_UseProvokeOwner").Checked = True
            ' Click first selects the tab that holds Button1, so it does not matter which tab the
            ' edits above left selected.
            Click(form, "Button1")
        End Using
        ' Setting reads "key = number" with any spacing, so the padding spaces PrintLine puts
        ' between its arguments do not break the match.
        Assert.Equal(80, Setting("H_Config.lua", "AggroHP"))
        Assert.Equal(12, Setting("M_Config.lua", "AggroDist"))
        Using form = ShowForm()
            Assert.Equal(80D, Find(Of NumericUpDown)(form, "H_AggroHP").Value)
            Assert.True(Find(Of CheckBox)(form, "H_PVPmode").Checked)
            Assert.Equal(12D, Find(Of NumericUpDown)(form, "M_AggroDist").Value)
            Assert.True(Find(Of CheckBox)(form, "M_UseProvokeOwner").Checked)
            ' M_PVPmode was never set; it reads back unchecked, so the H file's PVPmode = 1 did
            ' not reach the M tab.
            Assert.False(Find(Of CheckBox)(form, "M_PVPmode").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub FlagAndSkillOnlyRules()
        WriteLua("H_Config.lua", "AssumeHomun = 2" & vbLf & "UseSkillOnly = -1" & vbLf,
                 "M_Config.lua", "AssumeHomun = 2" & vbLf & "UseAutoPushback = 2" & vbLf & "UseSkillOnly = 1" & vbLf)
        Using form = ShowForm()
            ' A value of 2 is expected to leave AssumeHomun unchecked but UseAutoPushback checked.
            Assert.False(Find(Of CheckBox)(form, "H_AssumeHomun").Checked)
            Assert.False(Find(Of CheckBox)(form, "M_AssumeHomun").Checked)
            Assert.True(Find(Of CheckBox)(form, "M_UseAutoPushback").Checked)
            Assert.True(Find(Of RadioButton)(form, "H_UseSkillOnly3").Checked)
            Assert.True(Find(Of RadioButton)(form, "M_UseSkillOnly2").Checked)
            Assert.False(Find(Of RadioButton)(form, "M_UseSkillOnly1").Checked)
            Click(form, "Button1")
        End Using
        ' UseAutoPushback was loaded as 2 but is saved as 1, because Save writes each flag as only
        ' 1 or 0.
        Assert.Equal(-1, Setting("H_Config.lua", "UseSkillOnly"))
        Assert.Equal(1, Setting("M_Config.lua", "UseSkillOnly"))
        Assert.Equal(1, Setting("M_Config.lua", "UseAutoPushback"))
        Dim homun = File.ReadAllText(LuaPath("H_Config.lua"))
        ' None of the keys that Save leaves out of H_Config.lua may appear in it.
        For Each key In {"AutoMobCount", "AutoPushbackThreshold", "UseRandWalk", "UseRouteWalk", "UseAutoSight", "UseAutoMag", "UseProvokeOwner", "UseSacrificeOwner", "UseAutoPushback"}
            Assert.DoesNotContain(key, homun)
        Next
    End Sub
End Class
