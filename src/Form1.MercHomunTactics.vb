Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub M_TactList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_TactList.SelectedIndexChanged

        ' Both the "New Entry" placeholder and an empty selection fall through to the new-entry
        ' defaults in the Else branch.
        If M_TactList.SelectedItem <> "New Entry" And M_TactList.SelectedItem <> "" Then

            Dim mobname As String = M_TactList.SelectedItem
            M_MobName.Text = mobname
            ' The mob name is the key in M_Tactics and M_TactID, so it is locked while an existing
            ' entry is shown; a save then replaces that entry instead of creating a second one.
            M_MobName.Enabled = False
            ' Reset the debuff type first, so entries without a positive debuff value show the
            ' first type instead of the previous mob's.
            M_Debuff_Type.SelectedIndex = 0

            M_MID.Value = M_TactID(mobname)


            'Now set all the other stuff according to their array settings


            'TactBasic
            If M_TactBasic.Items.Count > TACT_BASIC(M_Tactics(mobname)(0)) Then
                M_TactBasic.SelectedIndex = TACT_BASIC(M_Tactics(mobname)(0))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                M_TactBasic.SelectedIndex = 2
            End If

            'TactPush
            If M_TactPush.Items.Count > TACT_PUSH(M_Tactics(mobname)(4)) Then
                M_TactPush.SelectedIndex = TACT_PUSH(M_Tactics(mobname)(4))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                M_TactPush.SelectedIndex = 1
            End If

            'TactKite
            If M_TactKite.Items.Count > TACT_KITE(M_Tactics(mobname)(2)) Then
                M_TactKite.SelectedIndex = TACT_KITE(M_Tactics(mobname)(2))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                M_TactKite.SelectedIndex = 1
            End If

            'Debuff
            If M_Tactics(mobname)(5) = "DEBUFF_NEVER" Then
                M_TactDebuff.SelectedIndex = 0
            Else
                ' Only a positive value picks a debuff type through DEBUFF_SKILL; zero or less
                ' enables debuffing with the type left at its reset value.
                If CInt(M_Tactics(mobname)(5)) > 0 Then
                    M_TactDebuff.SelectedIndex = 1
                    M_Debuff_Type.SelectedIndex = DEBUFF_SKILL(M_Tactics(mobname)(5))
                Else
                    M_TactDebuff.SelectedIndex = 1
                End If
            End If

            'TactRescue
            If M_TactRescue.Items.Count > TACT_RESCUE(M_Tactics(mobname)(7)) Then
                M_TactRescue.SelectedIndex = TACT_RESCUE(M_Tactics(mobname)(7))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                M_TactRescue.SelectedIndex = 0
            End If

            'TactSkill:
            If TACT_SKILL.Contains(M_Tactics(mobname)(1)) Then
                M_TactSkill.SelectedIndex = TACT_SKILL(M_Tactics(mobname)(1))
                M_skillcount.Enabled = False
            Else
                M_TactSkill.SelectedIndex = TACT_SKILL("Custom")
                M_skillcount.Value = M_Tactics(mobname)(1)
                M_skillcount.Enabled = True
            End If

            'TactSize
            If M_TactSize.Items.Count > TACT_SIZE(M_Tactics(mobname)(6)) Then
                M_TactSize.SelectedIndex = TACT_SIZE(M_Tactics(mobname)(6))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                M_TactSize.SelectedIndex = 0
            End If

            'TactCast
            If M_TactCast.Items.Count > TACT_CAST(M_Tactics(mobname)(3)) Then
                M_TactCast.SelectedIndex = TACT_CAST(M_Tactics(mobname)(3))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                M_TactCast.SelectedIndex = 0
            End If
        Else

            ' Defaults for a new monster. The name box is unlocked here because a new key has to
            ' be typed.
            M_TactBasic.SelectedIndex = 2
            M_TactDebuff.SelectedIndex = 0
            M_TactCast.SelectedIndex = 0
            M_TactKite.SelectedIndex = 1
            M_TactSize.SelectedIndex = 2
            M_TactPush.SelectedIndex = 1
            M_TactRescue.SelectedIndex = 0
            M_TactSkill.SelectedIndex = 0
            M_MobName.Text = "New Monster"
            M_MobName.Enabled = True
            M_MID.Value = 1000

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The placeholder row is never deleted, so the list always has something to return to.
        If M_TactList.SelectedItem <> "New Entry" Then
            M_TactID.Remove(M_TactList.SelectedItem)
            M_Tactics.Remove(M_TactList.SelectedItem)
            M_TactList.Items.Remove(M_TactList.SelectedItem)
        End If
        ' Selecting the placeholder raises SelectedIndexChanged, which clears the editor to
        ' new-entry defaults.
        M_TactList.SelectedItem = "New Entry"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Any old entry under this name is removed first so the Add calls below store fresh values
        ' under the same key.
        If M_Tactics.Contains(M_MobName.Text) Then
            M_Tactics.Remove(M_MobName.Text)
        End If
        If M_TactID.Contains(M_MobName.Text) Then
            M_TactID.Remove(M_MobName.Text)
        End If
        M_TactID.Add(M_MID.Value, M_MobName.Text)
        If M_TactList.Items.Contains(M_MobName.Text) = False Then
            M_TactList.Items.Add(M_MobName.Text)
        End If

        ' The *2 lookups are indexed from 1 while SelectedIndex starts at 0, hence the +1; e.g.
        ' SelectedIndex 2 reads item 3.
        Dim Basic As String = TACT_BASIC2(M_TactBasic.SelectedIndex + 1)
        Dim Skill As String
        ' A "Custom" skill choice saves the numeric count itself, which the loader later
        ' recognises because it is not a TACT_SKILL key.
        If TACT_SKILL2(M_TactSkill.SelectedIndex + 1) = "Custom" Then
            Skill = M_skillcount.Value
        Else
            Skill = TACT_SKILL2(M_TactSkill.SelectedIndex + 1)
        End If
        Dim Kite As String = TACT_KITE2(M_TactKite.SelectedIndex + 1)
        Dim Cast As String = TACT_CAST2(M_TactCast.SelectedIndex + 1)
        Dim Push As String = TACT_PUSH2(M_TactPush.SelectedIndex + 1)
        Dim Debuff As String

        If M_TactDebuff.SelectedIndex = 0 Then
            Debuff = "DEBUFF_NEVER"
        Else
            Debuff = DEBUFF_SKILL2(M_Debuff_Type.SelectedIndex + 1)
        End If
        Dim Size As String = TACT_SIZE2(M_TactSize.SelectedIndex + 1)
        Dim Rescue As String = TACT_RESCUE2(M_TactRescue.SelectedIndex + 1)

        ' Field order must match the indices the loaders read: 0 basic, 1 skill, 2 kite, 3 cast, 4
        ' push, 5 debuff, 6 size, 7 rescue.
        Dim entry As String() = {Basic, Skill, Kite, Cast, Push, Debuff, Size, Rescue}
        M_Tactics.Add(entry, M_MobName.Text)
        ' Lock the name after saving so later saves update this entry.
        M_MobName.Enabled = False

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Same save order as the M_ side: drop any old entry under this name, then add the new one
        ' under the same key.
        If H_Tactics.Contains(H_MobName.Text) Then
            H_Tactics.Remove(H_MobName.Text)
        End If
        If H_TactID.Contains(H_MobName.Text) Then
            H_TactID.Remove(H_MobName.Text)
        End If
        H_TactID.Add(H_MID.Value, H_MobName.Text)
        If H_TactList.Items.Contains(H_MobName.Text) = False Then
            H_TactList.Items.Add(H_MobName.Text)
        End If

        Dim Basic As String = TACT_BASIC2(H_TactBasic.SelectedIndex + 1)
        Dim Skill As String
        If TACT_SKILL2(H_TactSkill.SelectedIndex + 1) = "Custom" Then
            Skill = H_Skillcount.Value
        Else
            Skill = TACT_SKILL2(H_TactSkill.SelectedIndex + 1)
        End If
        Dim Kite As String = TACT_KITE2(H_TactKite.SelectedIndex + 1)
        Dim Cast As String = TACT_CAST2(H_TactCast.SelectedIndex + 1)
        Dim Push As String = TACT_PUSH2(H_TactPush.SelectedIndex + 1)
        ' This side has no debuff type to choose, so debuffing is stored as the first type, "1".
        Dim Debuff As String = If(H_TactDebuff.SelectedIndex = 0, "DEBUFF_NEVER", DEBUFF_SKILL2(1))
        Dim Size As String = TACT_SIZE2(H_TactSize.SelectedIndex + 1)
        Dim Rescue As String = TACT_RESCUE2(H_TactRescue.SelectedIndex + 1)

        Dim entry As String() = {Basic, Skill, Kite, Cast, Push, Debuff, Size, Rescue}
        ' Same eight-field order as the M_ entries, so both sides share one loader layout.
        H_Tactics.Add(entry, H_MobName.Text)
        H_MobName.Enabled = False

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The placeholder row is never deleted; reselecting it below resets the editor through
        ' SelectedIndexChanged.
        If H_TactList.SelectedItem <> "New Entry" Then
            H_TactID.Remove(H_TactList.SelectedItem)
            H_Tactics.Remove(H_TactList.SelectedItem)
            H_TactList.Items.Remove(H_TactList.SelectedItem)
        End If
        H_TactList.SelectedItem = "New Entry"
    End Sub

    Private Sub H_TactList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_TactList.SelectedIndexChanged

        If H_TactList.SelectedItem <> "New Entry" And H_TactList.SelectedItem <> "" Then

            Dim mobname As String = H_TactList.SelectedItem
            H_MobName.Text = mobname
            H_MobName.Enabled = False

            H_MID.Value = H_TactID(mobname)


            'Now set all the other stuff according to their array settings

            'TactBasic
            If H_TactBasic.Items.Count > TACT_BASIC(H_Tactics(mobname)(0)) Then
                H_TactBasic.SelectedIndex = TACT_BASIC(H_Tactics(mobname)(0))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                H_TactBasic.SelectedIndex = 2
            End If

            'TactPush
            If H_TactPush.Items.Count > TACT_PUSH(H_Tactics(mobname)(4)) Then
                H_TactPush.SelectedIndex = TACT_PUSH(H_Tactics(mobname)(4))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                H_TactPush.SelectedIndex = 1
            End If

            'TactKite
            If H_TactKite.Items.Count > TACT_KITE(H_Tactics(mobname)(2)) Then
                H_TactKite.SelectedIndex = TACT_KITE(H_Tactics(mobname)(2))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                H_TactKite.SelectedIndex = 1
            End If

            'Debuff
            If H_Tactics(mobname)(5) = "DEBUFF_NEVER" Then
                H_TactDebuff.SelectedIndex = 0
            Else
                ' There is no debuff type box on this side, so any non-"DEBUFF_NEVER" value just
                ' enables debuffing. CInt still throws on non-numeric text.
                If CInt(H_Tactics(mobname)(5)) > 0 Then
                    H_TactDebuff.SelectedIndex = 1
                Else
                    H_TactDebuff.SelectedIndex = 1
                End If
            End If

            'TactRescue
            If H_TactRescue.Items.Count > TACT_RESCUE(H_Tactics(mobname)(7)) Then
                H_TactRescue.SelectedIndex = TACT_RESCUE(H_Tactics(mobname)(7))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                H_TactRescue.SelectedIndex = 0
            End If

            'TactSkill:
            If TACT_SKILL.Contains(H_Tactics(mobname)(1)) Then
                H_TactSkill.SelectedIndex = TACT_SKILL(H_Tactics(mobname)(1))
                H_Skillcount.Enabled = False
            Else
                H_TactSkill.SelectedIndex = TACT_SKILL("Custom")
                H_Skillcount.Value = H_Tactics(mobname)(1)
                H_Skillcount.Enabled = True
            End If

            'TactSize
            If H_TactSize.Items.Count > TACT_SIZE(H_Tactics(mobname)(6)) Then
                H_TactSize.SelectedIndex = TACT_SIZE(H_Tactics(mobname)(6))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                H_TactSize.SelectedIndex = 0
            End If

            'TactCast
            If H_TactCast.Items.Count > TACT_CAST(H_Tactics(mobname)(3)) Then
                H_TactCast.SelectedIndex = TACT_CAST(H_Tactics(mobname)(3))
            Else 'If the combobox has too few items the config entry was probably edited, so just set it to normal.
                H_TactCast.SelectedIndex = 0
            End If
        Else

            H_TactBasic.SelectedIndex = 2
            H_TactDebuff.SelectedIndex = 0
            H_TactCast.SelectedIndex = 0
            H_TactKite.SelectedIndex = 1
            H_TactSize.SelectedIndex = 2
            H_TactPush.SelectedIndex = 1
            H_TactRescue.SelectedIndex = 0
            H_TactSkill.SelectedIndex = 0
            H_MobName.Text = "New Monster"
            H_MobName.Enabled = True
            H_MID.Value = 1000

        End If

    End Sub

End Class
