' Fills lookup tables that pair tactic setting names with numbers, then reads the Lua settings
' files beside the executable and copies their values into the form's controls. Defaults.lua must
' exist and is loaded into both the M_input and H_input keyed tables; H_Config.lua and
' M_Config.lua, when present, then replace entries key by key, so a setting a config file omits
' keeps its default. The tactic files M_Tactics.lua, PVP_Tact.lua and H_Tactics.lua each feed an
' ID table, a table of comma-split value arrays and a list box, linked by the tactic's name or ID.
' Only after every file is read are the numeric fields, check boxes and radio buttons set from the
' two keyed tables.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The number is passed first and the name second, the same Add order used for M_input
        ' below, whose entries are later read back by name.
        TACT_BASIC.Add(0, "TACT_IGNORE")
        TACT_BASIC.Add(1, "TACT_REACT_L")
        TACT_BASIC.Add(2, "TACT_REACT_M")
        TACT_BASIC.Add(3, "TACT_REACT_H")
        TACT_BASIC.Add(4, "TACT_ATTACK_L")
        TACT_BASIC.Add(5, "TACT_ATTACK_M")
        TACT_BASIC.Add(6, "TACT_ATTACK_H")
        TACT_BASIC.Add(7, "TACT_REACT_SELF")
        TACT_BASIC.Add(8, "TACT_TANK")

        TACT_KITE.Add(0, "KITE_NEVER")
        TACT_KITE.Add(1, "KITE_REACT")
        TACT_KITE.Add(2, "KITE_ALWAYS")

        TACT_PUSH.Add(0, "PUSH_NEVER")
        TACT_PUSH.Add(1, "PUSH_SELF")
        TACT_PUSH.Add(2, "PUSH_FRIEND")

        TACT_DEBUFF.Add(0, "DEBUFF_NEVER")
        TACT_DEBUFF.Add(1, "DEBUFF_ATTACK")
        TACT_DEBUFF.Add(2, "DEBUFF_CHASE")

        TACT_RESCUE.Add(0, "RESCUE_NEVER")
        TACT_RESCUE.Add(1, "RESCUE_ALL")
        TACT_RESCUE.Add(2, "RESCUE_RETAINER")

        TACT_SKILL.Add(0, "AutoSkillLimit")
        TACT_SKILL.Add(1, "SKILL_ALWAYS")
        TACT_SKILL.Add(2, "SKILL_NEVER")
        TACT_SKILL.Add(3, "Custom")

        'Reverse-lookups
        TACT_BASIC2.Add("TACT_IGNORE")
        ' These entries take names only, in the same order as the numbered adds above: TACT_IGNORE
        ' (number 0) went in first and TACT_REACT_L (number 1) second, so position alone ties each
        ' name to its number.
        TACT_BASIC2.Add("TACT_REACT_L")
        TACT_BASIC2.Add("TACT_REACT_M")
        TACT_BASIC2.Add("TACT_REACT_H")
        TACT_BASIC2.Add("TACT_ATTACK_L")
        TACT_BASIC2.Add("TACT_ATTACK_M")
        TACT_BASIC2.Add("TACT_ATTACK_H")
        TACT_BASIC2.Add("TACT_REACT_SELF")
        TACT_BASIC2.Add("TACT_TANK")

        TACT_KITE2.Add("KITE_NEVER")
        TACT_KITE2.Add("KITE_REACT")
        TACT_KITE2.Add("KITE_ALWAYS")

        TACT_PUSH2.Add("PUSH_NEVER")
        TACT_PUSH2.Add("PUSH_SELF")
        TACT_PUSH2.Add("PUSH_FRIEND")

        TACT_DEBUFF2.Add("DEBUFF_NEVER")
        TACT_DEBUFF2.Add("DEBUFF_ATTACK")
        TACT_DEBUFF2.Add("DEBUFF_CHASE")

        TACT_RESCUE2.Add("RESCUE_NEVER")
        TACT_RESCUE2.Add("RESCUE_ALL")
        TACT_RESCUE2.Add("RESCUE_RETAINER")

        TACT_SKILL2.Add("AutoSkillLimit")
        TACT_SKILL2.Add("SKILL_ALWAYS")
        TACT_SKILL2.Add("SKILL_NEVER")
        TACT_SKILL2.Add("Custom")

        ' CAST and SIZE follow the same pairing: numbered entries here, then name-only entries in
        ' matching order below.
        TACT_CAST.Add(0, "CAST_REACT")
        TACT_CAST.Add(1, "CAST_PASSIVE")
        TACT_SIZE.Add(0, "SIZE_UNDEFINED")
        TACT_SIZE.Add(1, "SIZE_SMALL")
        TACT_SIZE.Add(2, "SIZE_MEDIUM")
        TACT_SIZE.Add(3, "SIZE_LARGE")

        'Reverse-lookups
        TACT_CAST2.Add("CAST_REACT")
        TACT_CAST2.Add("CAST_PASSIVE")
        TACT_SIZE2.Add("SIZE_UNDEFINED")
        TACT_SIZE2.Add("SIZE_SMALL")
        TACT_SIZE2.Add("SIZE_MEDIUM")
        TACT_SIZE2.Add("SIZE_LARGE")

        ' These pair a position with numeric text rather than a name, and DEBUFF_SKILL2 below
        ' repeats the same values in the same order.
        DEBUFF_SKILL.Add(0, "1")
        DEBUFF_SKILL.Add(1, "8225")
        DEBUFF_SKILL.Add(2, "8232")
        DEBUFF_SKILL.Add(3, "8211")
        DEBUFF_SKILL.Add(4, "8212")
        DEBUFF_SKILL.Add(5, "8234")
        DEBUFF_SKILL.Add(6, "8236")

        DEBUFF_SKILL2.Add("1")
        DEBUFF_SKILL2.Add("8225")
        DEBUFF_SKILL2.Add("8232")
        DEBUFF_SKILL2.Add("8211")
        DEBUFF_SKILL2.Add("8212")
        DEBUFF_SKILL2.Add("8234")
        DEBUFF_SKILL2.Add("8236")

        ' The placeholder is added first, so it sits at index 0 and every tactic read from
        ' M_Tactics.lua comes after it.
        M_TactList.Items.Add("New Entry")

        ConfigPath = Application.ExecutablePath
        ' Drops the executable's file name from its path. The trailing separator is kept, which the
        ' file names concatenated below rely on.
        ConfigPath = ConfigPath.Substring(0, ConfigPath.Length - IO.Path.GetFileName(ConfigPath).Length)
        Dim filenum As Integer
        Dim line, Key As String
        Dim LineID() As String
        Dim LineKey As String
        Dim LineValue() As String
        Dim LineValue0 As Integer
        Dim ValueID As Integer
        Dim PVPValueID As String
        Dim TactValue As String
        Dim LineValues() As String

        ' All reading and control setup is inside the Else branch, so when Defaults.lua is missing
        ' nothing else is loaded and the application is told to exit.
        If Not My.Computer.FileSystem.FileExists(ConfigPath & "Defaults.lua") Then
            MsgBox("Defaults.lua not found. Ensure that the config program is in in the same directory as your AI, and that TellevexAI is installed")
            Application.Exit()
        Else

            ' FreeFile returns a file number not in use; each file is closed before the next is
            ' opened, so filenum is reused for every file.
            filenum = FreeFile()
            FileOpen(filenum, ConfigPath & "Defaults.lua", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

            Try
                Do While Not EOF(filenum)
                    line = LineInput(filenum)
                    ' Lines of two characters or fewer and lines starting with the Lua comment
                    ' marker "--" are skipped; every other line must hold a key, an '=' and an
                    ' integer, because LineID(1) is indexed and CInt applied without checks.
                    If line.Length > 2 Then
                        If line.Substring(0, 2) <> "--" Then
                            LineID = Split(line, "=")
                            LineKey = LineID(0).Trim(" "c, Chr(9))
                            ' For "AggroHP = 60 -- note", the key side trims to "AggroHP", the
                            ' value side becomes "60 -- note", and splitting on "--" leaves "60 ",
                            ' which CInt turns into 60.
                            LineValue = Split(LineID(1).Replace(vbTab, " ").Trim(" "c), "--")
                            LineValue0 = CInt(LineValue(0))
                            ' Defaults go into both tables so each side starts from the same
                            ' values before its own config file overrides them; there is no
                            ' Contains check here, so each key is expected once in Defaults.lua.
                            M_input.Add(LineValue0, LineKey)
                            H_input.Add(LineValue0, LineKey)
                        End If
                    End If
                Loop
            Finally
                ' Finally closes the file even when a malformed line makes the indexing or CInt
                ' throw; the exception still leaves the handler.
                FileClose(filenum)
            End Try

            ' Read after Defaults.lua so its values replace the defaults; without this file
            ' H_input keeps the defaults unchanged.
            If My.Computer.FileSystem.FileExists(ConfigPath & "H_Config.lua") Then
                filenum = FreeFile()
                FileOpen(filenum, ConfigPath & "H_Config.lua", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

                Try
                    Do While Not EOF(filenum)
                        line = LineInput(filenum)
                        If line.Length > 2 Then
                            If line.Substring(0, 2) <> "--" Then
                                LineID = Split(line, "=")
                                LineKey = LineID(0).Trim(" "c, Chr(9))
                                LineValue = Split(LineID(1).Replace(vbTab, " ").Trim(" "c), "--")
                                LineValue0 = CInt(LineValue(0))
                                ' Remove then Add replaces an existing default; a key absent from
                                ' Defaults.lua is simply added.
                                If H_input.Contains(LineKey) Then H_input.Remove(LineKey)
                                H_input.Add(LineValue0, LineKey)
                            End If
                        End If
                    Loop
                Finally
                    FileClose(filenum)
                End Try
            End If

            If My.Computer.FileSystem.FileExists(ConfigPath & "M_Config.lua") Then
                filenum = FreeFile()
                FileOpen(filenum, ConfigPath & "M_Config.lua", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

                Try
                    Do While Not EOF(filenum)
                        line = LineInput(filenum)
                        If line.Length > 2 Then
                            If line.Substring(0, 2) <> "--" Then
                                LineID = Split(line, "=")
                                LineKey = LineID(0).Trim(" "c, Chr(9))
                                LineValue = Split(LineID(1).Replace(vbTab, " ").Trim(" "c), "--")
                                LineValue0 = CInt(LineValue(0))
                                ' Same override step as for H_input, applied to M_input.
                                If M_input.Contains(LineKey) Then M_input.Remove(LineKey)
                                M_input.Add(LineValue0, LineKey)
                            End If
                        End If
                    Loop
                Finally
                    FileClose(filenum)
                End Try
            End If

            If My.Computer.FileSystem.FileExists(ConfigPath & "M_Tactics.lua") Then
                filenum = FreeFile()
                FileOpen(filenum, ConfigPath & "M_Tactics.lua", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

                Do While Not EOF(filenum)
                    line = LineInput(filenum)
                    ' Only "MyTact[" lines are read. For "MyTact[1002]={1,0}--Name", LineID(0) is
                    ' "MyTact[1002]", Substring(7, 12 - 8) gives "1002" and ValueID 1002; the ']'
                    ' must sit directly before '=' or CInt receives the bracket.
                    If line.Length > 9 Then
                        If line.Substring(0, 7) = "MyTact[" Then
                            LineID = Split(line, "=")
                            ValueID = CInt(LineID(0).Substring(7, LineID(0).Length - 8))
                            LineValue = Split(LineID(1), "--")
                            TactValue = LineValue(0)
                            ' Only the outer braces and spaces are trimmed, so "{1,0,2}" splits
                            ' into "1", "0" and "2"; the items themselves are not trimmed.
                            TactValue = TactValue.Trim("{"c, "}"c, " "c)
                            LineValues = TactValue.Split(","c)
                            ' The text after "--" becomes the tactic's name and is kept untrimmed;
                            ' each tactic line needs this comment for LineValue(1) to exist.
                            Key = LineValue(1)

                            ' The name links the three stores: M_TactID maps it to the numeric ID,
                            ' M_Tactics to the value array, and the list box shows it, so the list
                            ' text is the key into both tables.
                            M_TactID.Add(ValueID, Key)
                            M_Tactics.Add(LineValues, Key)
                            M_TactList.Items.Add(Key)
                        End If
                    End If
                Loop
                FileClose(filenum)
            End If

            ' As with the other lists, the placeholder takes index 0 before any PVP entries are
            ' read.
            M_PVPTactList.Items.Add("New Entry")
            If My.Computer.FileSystem.FileExists(ConfigPath & "PVP_Tact.lua") Then
                filenum = FreeFile()
                FileOpen(filenum, ConfigPath & "PVP_Tact.lua", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

                Do While Not EOF(filenum)
                    line = LineInput(filenum)
                    If line.Length > 11 Then
                        ' PVP lines use the ten-character prefix "MyPVPTact[", and the bracket
                        ' contents stay text rather than being converted to an integer.
                        If line.Substring(0, 10) = "MyPVPTact[" Then
                            LineID = Split(line, "=")
                            PVPValueID = LineID(0).Substring(10, LineID(0).Length - 11)
                            LineValue = Split(LineID(1), "--")
                            TactValue = LineValue(0)
                            TactValue = TactValue.Trim("{"c, "}"c, " "c)
                            LineValues = TactValue.Split(","c)
                            ' The comment name is used only when the value splits into exactly two
                            ' parts; with no "--", or a further "--" inside the comment, the key
                            ' falls back to the bracket text.
                            If LineValue.Length = 2 Then
                                Key = LineValue(1)
                            Else
                                Key = PVPValueID
                            End If

                            ' Unlike M_TactID, this ID table is keyed by the ID itself, while the
                            ' value array and list entry use the name.
                            M_PVPTactID.Add(PVPValueID, PVPValueID)
                            M_PVPTactics.Add(LineValues, Key)
                            M_PVPTactList.Items.Add(Key)
                        End If
                    End If
                Loop
                FileClose(filenum)
            End If

            ' The H_ list likewise starts with its placeholder at index 0.
            H_TactList.Items.Add("New Entry")
            If My.Computer.FileSystem.FileExists(ConfigPath & "H_Tactics.lua") Then
                filenum = FreeFile()
                FileOpen(filenum, ConfigPath & "H_Tactics.lua", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

                Do While Not EOF(filenum)
                    line = LineInput(filenum)
                    If line.Length > 9 Then
                        ' Same format and parsing as M_Tactics.lua, filling the H_ side's ID
                        ' table, value arrays and list.
                        If line.Substring(0, 7) = "MyTact[" Then
                            LineID = Split(line, "=")
                            ValueID = CInt(LineID(0).Substring(7, LineID(0).Length - 8))
                            LineValue = Split(LineID(1), "--")
                            TactValue = LineValue(0)
                            TactValue = TactValue.Trim("{"c, "}"c, " "c)
                            LineValues = TactValue.Split(","c)
                            Key = LineValue(1)

                            H_TactID.Add(ValueID, Key)
                            H_Tactics.Add(LineValues, Key)
                            H_TactList.Items.Add(Key)
                        End If
                    End If
                Loop
                FileClose(filenum)
            End If

            ' Every key read here must exist in Defaults.lua or H_Config.lua; loading defaults
            ' first means any key in Defaults.lua has a value.
            H_AggroHP.Value = H_input("AggroHP")
            H_AggroSP.Value = H_input("AggroSP")
            H_AggroDist.Value = H_input("AggroDist")
            H_UseAutoSkill_MinSP.Value = H_input("UseAutoSkill_MinSP")
            H_AutoSkillDelay.Value = H_input("AutoSkillDelay")
            H_AutoSkillLimit.Value = H_input("AutoSkillLimit")
            H_FollowStayBack.Value = H_input("FollowStayBack")
            H_SpawnDelay.Value = H_input("SpawnDelay")
            H_KiteBounds.Value = H_input("KiteBounds")
            H_MoveBounds.Value = H_input("MoveBounds")
            H_KiteStep.Value = H_input("KiteStep")
            H_KiteParanoidStep.Value = H_input("KiteParanoidStep")
            H_KiteThreshold.Value = H_input("KiteThreshold")
            H_KiteParanoidThreshold.Value = H_input("KiteParanoidThreshold")
            H_ChaseGiveUp.Value = H_input("ChaseGiveUp")
            H_RestXOff.Value = H_input("RestXOff")
            H_RestYOff.Value = H_input("RestYOff")

            ' A flag counts as on only when its stored value is exactly 1; 0 or any other number
            ' leaves the box unchecked.
            H_AssumeHomun.Checked = (H_input("AssumeHomun") = 1)
            H_PVPmode.Checked = (H_input("PVPmode") = 1)
            H_DoNotChase.Checked = (H_input("DoNotChase") = 1)
            H_UseDanceAttack.Checked = (H_input("UseDanceAttack") = 1)
            H_SuperPassive.Checked = (H_input("SuperPassive") = 1)
            H_KiteMonsters.Checked = (H_input("KiteMonsters") = 1)
            H_UseOrbitWalk.Checked = (H_input("UseOrbitWalk") = 1)
            H_UseAutoQuicken.Checked = (H_input("UseAutoQuicken") = 1)
            H_UseAutoGuard.Checked = (H_input("UseAutoGuard") = 1)
            H_ForceKite.Checked = (H_input("ForceKite") = 1)
            H_KiteParanoid.Checked = (H_input("KiteParanoid") = 1)
            H_UseAutoSkill.Checked = (H_input("UseAutoSkill") = 1)
            ' UseSkillOnly selects one of three buttons: 0, 1 and -1 check the first, second and
            ' third; any other value leaves all three unchecked.
            H_UseSkillOnly1.Checked = (H_input("UseSkillOnly") = 0)
            H_UseSkillOnly2.Checked = (H_input("UseSkillOnly") = 1)
            H_UseSkillOnly3.Checked = (H_input("UseSkillOnly") = -1)

            ' Same as the H_ block but drawn from M_input after M_Config.lua's overrides, with
            ' extra fields such as AutoMobCount and AutoPushbackThreshold.
            M_AggroHP.Value = M_input("AggroHP")
            M_AggroSP.Value = M_input("AggroSP")
            M_AggroDist.Value = M_input("AggroDist")
            M_UseAutoSkill_MinSP.Value = M_input("UseAutoSkill_MinSP")
            M_AutoMobCount.Value = M_input("AutoMobCount")
            M_AutoSkillDelay.Value = M_input("AutoSkillDelay")
            M_AutoSkillLimit.Value = M_input("AutoSkillLimit")
            M_AutoPushbackThreshold.Value = M_input("AutoPushbackThreshold")
            M_FollowStayBack.Value = M_input("FollowStayBack")
            M_SpawnDelay.Value = M_input("SpawnDelay")
            M_KiteBounds.Value = M_input("KiteBounds")
            M_MoveBounds.Value = M_input("MoveBounds")
            M_KiteStep.Value = M_input("KiteStep")
            M_KiteParanoidStep.Value = M_input("KiteParanoidStep")
            M_KiteThreshold.Value = M_input("KiteThreshold")
            M_KiteParanoidThreshold.Value = M_input("KiteParanoidThreshold")
            M_ChaseGiveUp.Value = M_input("ChaseGiveUp")
            M_RestXOff.Value = M_input("RestXOff")
            M_RestYOff.Value = M_input("RestYOff")

            M_AssumeHomun.Checked = (M_input("AssumeHomun") = 1)
            M_PVPmode.Checked = (M_input("PVPmode") = 1)
            M_DoNotChase.Checked = (M_input("DoNotChase") = 1)
            M_UseDanceAttack.Checked = (M_input("UseDanceAttack") = 1)
            M_SuperPassive.Checked = (M_input("SuperPassive") = 1)
            M_KiteMonsters.Checked = (M_input("KiteMonsters") = 1)
            M_UseRandWalk.Checked = (M_input("UseRandWalk") = 1)
            M_UseRouteWalk.Checked = (M_input("UseRouteWalk") = 1)
            M_UseOrbitWalk.Checked = (M_input("UseOrbitWalk") = 1)
            M_UseAutoQuicken.Checked = (M_input("UseAutoQuicken") = 1)
            M_UseAutoGuard.Checked = (M_input("UseAutoGuard") = 1)
            M_UseAutoSight.Checked = (M_input("UseAutoSight") = 1)
            M_UseAutoMag.Checked = (M_input("UseAutoMag") = 1)
            M_UseProvokeOwner.Checked = (M_input("UseProvokeOwner") = 1)
            M_UseSacrificeOwner.Checked = (M_input("UseSacrificeOwner") = 1)
            M_ForceKite.Checked = (M_input("ForceKite") = 1)
            M_KiteParanoid.Checked = (M_input("KiteParanoid") = 1)
            M_UseAutoSkill.Checked = (M_input("UseAutoSkill") = 1)
            ' This flag alone is tested against 0 rather than 1, so a stored 2 checks this box
            ' while a 2 would leave the other flags unchecked.
            M_UseAutoPushback.Checked = Not (M_input("UseAutoPushback") = 0)
            ' Same three-way mapping of 0, 1 and -1 as on the H_ side.
            M_UseSkillOnly1.Checked = (M_input("UseSkillOnly") = 0)
            M_UseSkillOnly2.Checked = (M_input("UseSkillOnly") = 1)
            M_UseSkillOnly3.Checked = (M_input("UseSkillOnly") = -1)
        End If

    End Sub

End Class
