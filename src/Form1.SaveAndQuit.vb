' Writes the form's current settings out as Lua source files and closes the application. The save
' handler writes five files under ConfigPath in turn: two flat key = value settings files built
' from the M_ and H_ control sets, two MyTact tables built from the M_ and H_ tactic lists, and a
' MyPVPTact table built from the PVP list. Each file is opened in Output mode, which replaces any
' earlier content, then filled and closed before the next file number is taken. The quit handler
' only exits and writes nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because ConfigPath is joined directly to each file name, it must already end with a path
    ''' separator, or the files land beside the intended folder under a merged name.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim filenum As Integer, M_Name As Object
        Dim M_ID As Integer, M_Values As String(), H_Name As Object, H_ID As Integer, H_Values As String(), PVP_Name As Object, PVP_Values As String()

        ' FreeFile returns a file number not currently in use, so each file is closed before the
        ' next number is requested and the same number can be reused.
        filenum = FreeFile()
        FileOpen(filenum, ConfigPath & "M_Config.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        ' PrintLine with several arguments places each one in the next print zone, so the name,
        ' the equals sign and the value come out separated by padding spaces. Lua accepts this as
        ' an ordinary assignment.
        PrintLine(filenum, "AggroHP", "=", M_AggroHP.Value)
        PrintLine(filenum, "AggroSP", "=", M_AggroSP.Value)
        PrintLine(filenum, "AggroDist", "=", M_AggroDist.Value)
        PrintLine(filenum, "UseAutoSkill_MinSP", "=", M_UseAutoSkill_MinSP.Value)
        PrintLine(filenum, "AutoMobCount", "=", M_AutoMobCount.Value)
        PrintLine(filenum, "AutoSkillDelay", "=", M_AutoSkillDelay.Value)
        PrintLine(filenum, "AutoSkillLimit", "=", M_AutoSkillLimit.Value)
        PrintLine(filenum, "AutoPushbackThreshold", "=", M_AutoPushbackThreshold.Value)
        PrintLine(filenum, "FollowStayBack", "=", M_FollowStayBack.Value)
        PrintLine(filenum, "SpawnDelay", "=", M_SpawnDelay.Value)
        PrintLine(filenum, "KiteBounds", "=", M_KiteBounds.Value)
        PrintLine(filenum, "MoveBounds", "=", M_MoveBounds.Value)
        PrintLine(filenum, "KiteStep", "=", M_KiteStep.Value)
        PrintLine(filenum, "KiteParanoidStep", "=", M_KiteParanoidStep.Value)
        PrintLine(filenum, "KiteThreshold", "=", M_KiteThreshold.Value)
        PrintLine(filenum, "KiteParanoidThreshold", "=", M_KiteParanoidThreshold.Value)
        PrintLine(filenum, "ChaseGiveUp", "=", M_ChaseGiveUp.Value)
        PrintLine(filenum, "RestXOff", "=", M_RestXOff.Value)
        PrintLine(filenum, "RestYOff", "=", M_RestYOff.Value)
        ' Check boxes are written as 1 or 0 rather than as Boolean text, so the Lua side receives
        ' numbers.
        PrintLine(filenum, "AssumeHomun", "=", If(M_AssumeHomun.Checked, 1, 0))
        PrintLine(filenum, "PVPmode", "=", If(M_PVPmode.Checked, 1, 0))
        PrintLine(filenum, "DoNotChase", "=", If(M_DoNotChase.Checked, 1, 0))
        PrintLine(filenum, "UseDanceAttack", "=", If(M_UseDanceAttack.Checked, 1, 0))
        PrintLine(filenum, "SuperPassive", "=", If(M_SuperPassive.Checked, 1, 0))
        PrintLine(filenum, "KiteMonsters", "=", If(M_KiteMonsters.Checked, 1, 0))
        PrintLine(filenum, "UseRandWalk", "=", If(M_UseRandWalk.Checked, 1, 0))
        PrintLine(filenum, "UseRouteWalk", "=", If(M_UseRouteWalk.Checked, 1, 0))
        PrintLine(filenum, "UseOrbitWalk", "=", If(M_UseOrbitWalk.Checked, 1, 0))
        PrintLine(filenum, "UseAutoQuicken", "=", If(M_UseAutoQuicken.Checked, 1, 0))
        PrintLine(filenum, "UseAutoGuard", "=", If(M_UseAutoGuard.Checked, 1, 0))
        PrintLine(filenum, "UseAutoSight", "=", If(M_UseAutoSight.Checked, 1, 0))
        PrintLine(filenum, "UseAutoMag", "=", If(M_UseAutoMag.Checked, 1, 0))
        PrintLine(filenum, "UseProvokeOwner", "=", If(M_UseProvokeOwner.Checked, 1, 0))
        PrintLine(filenum, "UseSacrificeOwner", "=", If(M_UseSacrificeOwner.Checked, 1, 0))
        PrintLine(filenum, "ForceKite", "=", If(M_ForceKite.Checked, 1, 0))
        PrintLine(filenum, "KiteParanoid", "=", If(M_KiteParanoid.Checked, 1, 0))
        PrintLine(filenum, "UseAutoSkill", "=", If(M_UseAutoSkill.Checked, 1, 0))
        PrintLine(filenum, "UseAutoPushback", "=", If(M_UseAutoPushback.Checked, 1, 0))
        ' Three-way setting: if M_UseSkillOnly3 is checked the value is -1, otherwise 1 when
        ' M_UseSkillOnly2 is checked, otherwise 0. If both boxes are checked, -1 wins because its
        ' test comes first.
        PrintLine(filenum, "UseSkillOnly", "=", If(M_UseSkillOnly3.Checked, -1, If(M_UseSkillOnly2.Checked, 1, 0)))
        FileClose(filenum)
        filenum = FreeFile()
        FileOpen(filenum, ConfigPath & "H_Config.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        ' The H_ file writes fewer keys than the M_ file. AutoMobCount, the pushback settings, the
        ' route and random walk flags and several auto-skill flags are omitted.
        PrintLine(filenum, "AggroHP", "=", H_AggroHP.Value)
        PrintLine(filenum, "AggroSP", "=", H_AggroSP.Value)
        PrintLine(filenum, "AggroDist", "=", H_AggroDist.Value)
        PrintLine(filenum, "UseAutoSkill_MinSP", "=", H_UseAutoSkill_MinSP.Value)
        PrintLine(filenum, "AutoSkillDelay", "=", H_AutoSkillDelay.Value)
        PrintLine(filenum, "AutoSkillLimit", "=", H_AutoSkillLimit.Value)
        PrintLine(filenum, "FollowStayBack", "=", H_FollowStayBack.Value)
        PrintLine(filenum, "SpawnDelay", "=", H_SpawnDelay.Value)
        PrintLine(filenum, "KiteBounds", "=", H_KiteBounds.Value)
        PrintLine(filenum, "MoveBounds", "=", H_MoveBounds.Value)
        PrintLine(filenum, "KiteStep", "=", H_KiteStep.Value)
        PrintLine(filenum, "KiteParanoidStep", "=", H_KiteParanoidStep.Value)
        PrintLine(filenum, "KiteThreshold", "=", H_KiteThreshold.Value)
        PrintLine(filenum, "KiteParanoidThreshold", "=", H_KiteParanoidThreshold.Value)
        PrintLine(filenum, "ChaseGiveUp", "=", H_ChaseGiveUp.Value)
        PrintLine(filenum, "RestXOff", "=", H_RestXOff.Value)
        PrintLine(filenum, "RestYOff", "=", H_RestYOff.Value)
        PrintLine(filenum, "AssumeHomun", "=", If(H_AssumeHomun.Checked, 1, 0))
        PrintLine(filenum, "PVPmode", "=", If(H_PVPmode.Checked, 1, 0))
        PrintLine(filenum, "DoNotChase", "=", If(H_DoNotChase.Checked, 1, 0))
        PrintLine(filenum, "UseDanceAttack", "=", If(H_UseDanceAttack.Checked, 1, 0))
        PrintLine(filenum, "SuperPassive", "=", If(H_SuperPassive.Checked, 1, 0))
        PrintLine(filenum, "KiteMonsters", "=", If(H_KiteMonsters.Checked, 1, 0))
        PrintLine(filenum, "UseOrbitWalk", "=", If(H_UseOrbitWalk.Checked, 1, 0))
        PrintLine(filenum, "UseAutoQuicken", "=", If(H_UseAutoQuicken.Checked, 1, 0))
        PrintLine(filenum, "UseAutoGuard", "=", If(H_UseAutoGuard.Checked, 1, 0))
        PrintLine(filenum, "ForceKite", "=", If(H_ForceKite.Checked, 1, 0))
        PrintLine(filenum, "KiteParanoid", "=", If(H_KiteParanoid.Checked, 1, 0))
        PrintLine(filenum, "UseAutoSkill", "=", If(H_UseAutoSkill.Checked, 1, 0))
        ' Same precedence as the M_ version: H_UseSkillOnly3 gives -1 before H_UseSkillOnly2 is
        ' looked at.
        PrintLine(filenum, "UseSkillOnly", "=", If(H_UseSkillOnly3.Checked, -1, If(H_UseSkillOnly2.Checked, 1, 0)))
        FileClose(filenum)


        filenum = FreeFile()
        FileOpen(filenum, ConfigPath & "M_Tactics.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        ' Starts an empty Lua table so that each following line assigns one entry into it.
        PrintLine(filenum, "MyTact={}")
        For Each M_Name In M_TactList.Items
            ' The "New Entry" placeholder in the list is skipped, so it never reaches the file.
            If M_Name <> "New Entry" Then
                ' "Default" always gets key 0; any other name is looked up through M_TactID.
                M_ID = If(M_Name = "Default", 0, M_TactID(M_Name))
                M_Values = M_Tactics(M_Name)
                ' Each entry needs at least eight values, indexed 0 to 7, otherwise the index
                ' throws and the rest of the save is not written. For example, the Default entry
                ' with values a to h becomes MyTact[0]={a,b,c,d,e,f,g,h} --Default, where the
                ' trailing Lua comment carries the list name.
                PrintLine(filenum, "MyTact[" & M_ID & "]={" & M_Values(0) & "," & M_Values(1) & "," & M_Values(2) & "," & M_Values(3) & "," & M_Values(4) & "," & M_Values(5) & "," & M_Values(6) & "," & M_Values(7) & "} --" & M_Name)
            End If
        Next
        FileClose(filenum)

        filenum = FreeFile()
        FileOpen(filenum, ConfigPath & "H_Tactics.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        PrintLine(filenum, "MyTact={}")
        For Each H_Name In H_TactList.Items
            If H_Name <> "New Entry" Then
                ' Same key rule as the M_ tactics: "Default" maps to 0, and every other name is
                ' resolved through H_TactID.
                H_ID = If(H_Name = "Default", 0, H_TactID(H_Name))
                H_Values = H_Tactics(H_Name)
                PrintLine(filenum, "MyTact[" & H_ID & "]={" & H_Values(0) & "," & H_Values(1) & "," & H_Values(2) & "," & H_Values(3) & "," & H_Values(4) & "," & H_Values(5) & "," & H_Values(6) & "," & H_Values(7) & "} --" & H_Name)
            End If
        Next
        FileClose(filenum)

        filenum = FreeFile()
        FileOpen(filenum, ConfigPath & "PVP_Tact.lua", OpenMode.Output, OpenAccess.Write, OpenShare.Shared)
        PrintLine(filenum, "MyPVPTact={}")
        ' PVP entries come from M_PVPTactList and are written to a single file; no H_ counterpart
        ' is saved here.
        For Each PVP_Name In M_PVPTactList.Items
            If PVP_Name <> "New Entry" Then
                PVP_Values = M_PVPTactics(PVP_Name)
                ' Unlike the other tactic files, the list item text itself becomes the table key
                ' with no ID lookup, so it is inserted into the Lua source verbatim. No trailing
                ' name comment is added.
                PrintLine(filenum, "MyPVPTact[" & PVP_Name & "]={" & PVP_Values(0) & "," & PVP_Values(1) & "," & PVP_Values(2) & "," & PVP_Values(3) & "," & PVP_Values(4) & "," & PVP_Values(5) & "," & PVP_Values(6) & "," & PVP_Values(7) & "}")
            End If
        Next
        FileClose(filenum)


    End Sub

    ''' <summary>
    ''' Ends the application immediately without calling the save handler, so any edits not yet
    ''' saved with Button1 are not written.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Windows.Forms.Application.Exit()
    End Sub
End Class
