Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites five Lua files in a fixed order. Nothing here catches exceptions, so one thrown
    ''' partway leaves earlier files already replaced, the current one partly written and later ones
    ''' untouched.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a As Integer, b As Object
        Dim c As Integer, d As String(), f As Object, g As Integer, h As String(), i As Object, j As String()

        ' A fresh file number is taken for each file, and each file is closed before the next
        ' FreeFile call.
        a = FreeFile()
        ' ConfigPath is joined to the file name without a separator, so it needs to end with one.
        ' Output mode creates the file or truncates an existing one.
        FileOpen(a, ConfigPath & "M_Config.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        ' PrintLine with several arguments puts padding spaces between them. Lua ignores those
        ' spaces, so each line is still a plain assignment.
        PrintLine(a, "AggroHP", "=", M_AggroHP.Value)
        PrintLine(a, "AggroSP", "=", M_AggroSP.Value)
        PrintLine(a, "AggroDist", "=", M_AggroDist.Value)
        PrintLine(a, "UseAutoSkill_MinSP", "=", M_UseAutoSkill_MinSP.Value)
        PrintLine(a, "AutoMobCount", "=", M_AutoMobCount.Value)
        PrintLine(a, "AutoSkillDelay", "=", M_AutoSkillDelay.Value)
        PrintLine(a, "AutoSkillLimit", "=", M_AutoSkillLimit.Value)
        PrintLine(a, "AutoPushbackThreshold", "=", M_AutoPushbackThreshold.Value)
        PrintLine(a, "FollowStayBack", "=", M_FollowStayBack.Value)
        PrintLine(a, "SpawnDelay", "=", M_SpawnDelay.Value)
        PrintLine(a, "KiteBounds", "=", M_KiteBounds.Value)
        PrintLine(a, "MoveBounds", "=", M_MoveBounds.Value)
        PrintLine(a, "KiteStep", "=", M_KiteStep.Value)
        PrintLine(a, "KiteParanoidStep", "=", M_KiteParanoidStep.Value)
        PrintLine(a, "KiteThreshold", "=", M_KiteThreshold.Value)
        PrintLine(a, "KiteParanoidThreshold", "=", M_KiteParanoidThreshold.Value)
        PrintLine(a, "ChaseGiveUp", "=", M_ChaseGiveUp.Value)
        PrintLine(a, "RestXOff", "=", M_RestXOff.Value)
        PrintLine(a, "RestYOff", "=", M_RestYOff.Value)
        ' Flags are stored as the numbers 1 and 0, not Lua booleans. In Lua, 0 still counts as
        ' true in a condition, so a reader has to compare against 1.
        PrintLine(a, "AssumeHomun", "=", If(M_AssumeHomun.Checked, 1, 0))
        PrintLine(a, "PVPmode", "=", If(M_PVPmode.Checked, 1, 0))
        PrintLine(a, "DoNotChase", "=", If(M_DoNotChase.Checked, 1, 0))
        PrintLine(a, "UseDanceAttack", "=", If(M_UseDanceAttack.Checked, 1, 0))
        PrintLine(a, "SuperPassive", "=", If(M_SuperPassive.Checked, 1, 0))
        PrintLine(a, "KiteMonsters", "=", If(M_KiteMonsters.Checked, 1, 0))
        PrintLine(a, "UseRandWalk", "=", If(M_UseRandWalk.Checked, 1, 0))
        PrintLine(a, "UseRouteWalk", "=", If(M_UseRouteWalk.Checked, 1, 0))
        PrintLine(a, "UseOrbitWalk", "=", If(M_UseOrbitWalk.Checked, 1, 0))
        PrintLine(a, "UseAutoQuicken", "=", If(M_UseAutoQuicken.Checked, 1, 0))
        PrintLine(a, "UseAutoGuard", "=", If(M_UseAutoGuard.Checked, 1, 0))
        PrintLine(a, "UseAutoSight", "=", If(M_UseAutoSight.Checked, 1, 0))
        PrintLine(a, "UseAutoMag", "=", If(M_UseAutoMag.Checked, 1, 0))
        PrintLine(a, "UseProvokeOwner", "=", If(M_UseProvokeOwner.Checked, 1, 0))
        PrintLine(a, "UseSacrificeOwner", "=", If(M_UseSacrificeOwner.Checked, 1, 0))
        PrintLine(a, "ForceKite", "=", If(M_ForceKite.Checked, 1, 0))
        PrintLine(a, "KiteParanoid", "=", If(M_KiteParanoid.Checked, 1, 0))
        PrintLine(a, "UseAutoSkill", "=", If(M_UseAutoSkill.Checked, 1, 0))
        PrintLine(a, "UseAutoPushback", "=", If(M_UseAutoPushback.Checked, 1, 0))
        ' Three-way setting. The Only3 button is tested first, so it wins and writes -1. Only2
        ' writes 1, and neither checked writes 0.
        PrintLine(a, "UseSkillOnly", "=", If(M_UseSkillOnly3.Checked, -1, If(M_UseSkillOnly2.Checked, 1, 0)))
        FileClose(a)
        a = FreeFile()
        ' The H file writes only a subset of the M keys. It has no AutoMobCount,
        ' AutoPushbackThreshold, UseRandWalk, UseRouteWalk, UseAutoSight, UseAutoMag,
        ' UseProvokeOwner, UseSacrificeOwner or UseAutoPushback lines.
        FileOpen(a, ConfigPath & "H_Config.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        PrintLine(a, "AggroHP", "=", H_AggroHP.Value)
        PrintLine(a, "AggroSP", "=", H_AggroSP.Value)
        PrintLine(a, "AggroDist", "=", H_AggroDist.Value)
        PrintLine(a, "UseAutoSkill_MinSP", "=", H_UseAutoSkill_MinSP.Value)
        PrintLine(a, "AutoSkillDelay", "=", H_AutoSkillDelay.Value)
        PrintLine(a, "AutoSkillLimit", "=", H_AutoSkillLimit.Value)
        PrintLine(a, "FollowStayBack", "=", H_FollowStayBack.Value)
        PrintLine(a, "SpawnDelay", "=", H_SpawnDelay.Value)
        PrintLine(a, "KiteBounds", "=", H_KiteBounds.Value)
        PrintLine(a, "MoveBounds", "=", H_MoveBounds.Value)
        PrintLine(a, "KiteStep", "=", H_KiteStep.Value)
        PrintLine(a, "KiteParanoidStep", "=", H_KiteParanoidStep.Value)
        PrintLine(a, "KiteThreshold", "=", H_KiteThreshold.Value)
        PrintLine(a, "KiteParanoidThreshold", "=", H_KiteParanoidThreshold.Value)
        PrintLine(a, "ChaseGiveUp", "=", H_ChaseGiveUp.Value)
        PrintLine(a, "RestXOff", "=", H_RestXOff.Value)
        PrintLine(a, "RestYOff", "=", H_RestYOff.Value)
        PrintLine(a, "AssumeHomun", "=", If(H_AssumeHomun.Checked, 1, 0))
        PrintLine(a, "PVPmode", "=", If(H_PVPmode.Checked, 1, 0))
        PrintLine(a, "DoNotChase", "=", If(H_DoNotChase.Checked, 1, 0))
        PrintLine(a, "UseDanceAttack", "=", If(H_UseDanceAttack.Checked, 1, 0))
        PrintLine(a, "SuperPassive", "=", If(H_SuperPassive.Checked, 1, 0))
        PrintLine(a, "KiteMonsters", "=", If(H_KiteMonsters.Checked, 1, 0))
        PrintLine(a, "UseOrbitWalk", "=", If(H_UseOrbitWalk.Checked, 1, 0))
        PrintLine(a, "UseAutoQuicken", "=", If(H_UseAutoQuicken.Checked, 1, 0))
        PrintLine(a, "UseAutoGuard", "=", If(H_UseAutoGuard.Checked, 1, 0))
        PrintLine(a, "ForceKite", "=", If(H_ForceKite.Checked, 1, 0))
        PrintLine(a, "KiteParanoid", "=", If(H_KiteParanoid.Checked, 1, 0))
        PrintLine(a, "UseAutoSkill", "=", If(H_UseAutoSkill.Checked, 1, 0))
        PrintLine(a, "UseSkillOnly", "=", If(H_UseSkillOnly3.Checked, -1, If(H_UseSkillOnly2.Checked, 1, 0)))
        FileClose(a)


        a = FreeFile()
        FileOpen(a, ConfigPath & "M_Tactics.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        ' The table is created empty first so every following assignment has a table to index.
        PrintLine(a, "MyTact={}")
        For Each b In M_TactList.Items
            ' "New Entry" is the placeholder row and is never saved.
            If b <> "New Entry" Then
                ' "Default" is always written under index 0. Every other name must exist as a key
                ' in M_TactID and M_Tactics, or the Collection lookup throws.
                c = If(b = "Default", 0, M_TactID(b))
                d = CType(M_Tactics(b), String())
                ' Exactly elements 0 to 7 are joined verbatim into a Lua table, so each array
                ' needs at least eight entries and each entry must already be valid Lua. For
                ' example, ID 5 with values 1 to 8 gives "MyTact[5]={1,2,3,4,5,6,7,8} --Name". If
                ' two names map to one ID, the later line overwrites the earlier one when Lua runs
                ' the file.
                PrintLine(a, "MyTact[" & c & "]={" & d(0) & "," & d(1) & "," & d(2) & "," & d(3) & "," & d(4) & "," & d(5) & "," & d(6) & "," & d(7) & "} --" & b)
            End If
        Next
        FileClose(a)

        a = FreeFile()
        FileOpen(a, ConfigPath & "H_Tactics.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        PrintLine(a, "MyTact={}")
        For Each f In H_TactList.Items
            If f <> "New Entry" Then
                g = If(f = "Default", 0, H_TactID(f))
                h = CType(H_Tactics(f), String())
                PrintLine(a, "MyTact[" & g & "]={" & h(0) & "," & h(1) & "," & h(2) & "," & h(3) & "," & h(4) & "," & h(5) & "," & h(6) & "," & h(7) & "} --" & f)
            End If
        Next
        FileClose(a)

        a = FreeFile()
        FileOpen(a, ConfigPath & "PVP_Tact.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        PrintLine(a, "MyPVPTact={}")
        For Each i In M_PVPTactList.Items
            If i <> "New Entry" Then
                j = CType(M_PVPTactics(i), String())
                ' Unlike the other tables, the list text itself becomes the index, with no ID
                ' lookup, no Default mapping and no trailing name comment. The item text must
                ' therefore already be a usable Lua key.
                PrintLine(a, "MyPVPTact[" & CStr(i) & "]={" & j(0) & "," & j(1) & "," & j(2) & "," & j(3) & "," & j(4) & "," & j(5) & "," & j(6) & "," & j(7) & "}")
            End If
        Next
        FileClose(a)


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Nothing is written here; this exits the application directly.
        System.Windows.Forms.Application.Exit()
    End Sub
End Class
