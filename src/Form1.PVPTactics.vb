' Edits per-mob PVP tactic records held in M_PVPTactics, each an eight-slot string array keyed by
' mob name: 0 basic, 1 skill, 2 kite, 3 cast reaction, 4 push, 5 debuff, 6 size, 7 rescue.
' Selecting a list entry loads its record into the controls through the TACT_* and DEBUFF_SKILL
' lookups, which map stored tokens to control indexes. Button8 rebuilds the record from the
' controls through the matching *2 tables. Button7 deletes the record. Both write paths and the
' loader rely on the same slot order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "New Entry" or an empty selection resets every control to a default and unlocks the name
    ''' box; otherwise each record slot is mapped to a control index, with a fixed fallback index
    ''' when the mapped index is beyond the combo's item count.
    ''' </summary>
    Private Sub M_PVPTactList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_PVPTactList.SelectedIndexChanged
        If M_PVPTactList.SelectedItem <> "New Entry" And M_PVPTactList.SelectedItem <> "" Then
            Dim SelectedMob As String = M_PVPTactList.SelectedItem
            M_PVPMobName.Text = SelectedMob
            ' The name is the key Button8 saves under, so it is locked while an existing record is
            ' shown.
            M_PVPMobName.Enabled = False
            ' Reset first, so a record whose debuff is zero or negative leaves the type at index
            ' 0.
            M_PVPDebuff_Type.SelectedIndex = 0

            ' For example, with three items, a token mapping to 3 fails this check and index 2 is
            ' shown instead.
            If Me.M_PVP_TactBasic.Items.Count > Me.TACT_BASIC(Me.M_PVPTactics(SelectedMob)(0)) Then
                Me.M_PVP_TactBasic.SelectedIndex = Me.TACT_BASIC(Me.M_PVPTactics(SelectedMob)(0))
            Else
                Me.M_PVP_TactBasic.SelectedIndex = 2
            End If

            If Me.M_PVP_TactPush.Items.Count > Me.TACT_PUSH(Me.M_PVPTactics(SelectedMob)(4)) Then
                Me.M_PVP_TactPush.SelectedIndex = Me.TACT_PUSH(Me.M_PVPTactics(SelectedMob)(4))
            Else
                Me.M_PVP_TactPush.SelectedIndex = 1
            End If

            If Me.M_PVP_TactKite.Items.Count > Me.TACT_KITE(Me.M_PVPTactics(SelectedMob)(2)) Then
                Me.M_PVP_TactKite.SelectedIndex = Me.TACT_KITE(Me.M_PVPTactics(SelectedMob)(2))
            Else
                Me.M_PVP_TactKite.SelectedIndex = 1
            End If

            ' Slot 5 holds either DEBUFF_NEVER or a number; a positive number also selects the
            ' matching debuff skill, while zero or below selects index 1 only.
            If Me.M_PVPTactics(SelectedMob)(5) = "DEBUFF_NEVER" Then
                Me.M_PVPTactDebuff.SelectedIndex = 0
            Else
                If CInt(Me.M_PVPTactics(SelectedMob)(5)) > 0 Then
                    Me.M_PVPTactDebuff.SelectedIndex = 1
                    Me.M_PVPDebuff_Type.SelectedIndex = Me.DEBUFF_SKILL(Me.M_PVPTactics(SelectedMob)(5))
                Else
                    Me.M_PVPTactDebuff.SelectedIndex = 1
                End If
            End If

            If Me.M_PVP_TactRescue.Items.Count > Me.TACT_RESCUE(Me.M_PVPTactics(SelectedMob)(7)) Then
                Me.M_PVP_TactRescue.SelectedIndex = Me.TACT_RESCUE(Me.M_PVPTactics(SelectedMob)(7))
            Else
                Me.M_PVP_TactRescue.SelectedIndex = 0
            End If

            ' Slot 1 holds either a known skill token or a plain count; a count selects Custom and
            ' is placed in the spinner, which stays enabled for editing.
            If TACT_SKILL.Contains(Me.M_PVPTactics(SelectedMob)(1)) Then
                Me.M_PVP_TactSkill.SelectedIndex = Me.TACT_SKILL(Me.M_PVPTactics(SelectedMob)(1))
                Me.M_PVPskillcount.Enabled = False
            Else
                Me.M_PVP_TactSkill.SelectedIndex = Me.TACT_SKILL("Custom")
                Me.M_PVPskillcount.Value = M_PVPTactics(SelectedMob)(1)
                Me.M_PVPskillcount.Enabled = True
            End If

            ' Any size token other than these three shows as undefined.
            Select Case Me.M_PVPTactics(SelectedMob)(6)
                Case "SIZE_SMALL"
                    Me.M_PVPSizeSmall.Checked = True
                Case "SIZE_MEDIUM"
                    Me.M_PVPSizeMed.Checked = True
                Case "SIZE_LARGE"
                    Me.M_PVPSizeLarge.Checked = True
                Case Else
                    Me.M_PVPSizeUndef.Checked = True
            End Select
            ' Any value other than CAST_REACT shows as passive.
            If Me.M_PVPTactics(SelectedMob)(3) = "CAST_REACT" Then
                Me.M_PVPCastReact.Checked = True
            Else
                Me.M_PVPCastPassive.Checked = True
            End If
        Else
            Me.M_PVP_TactBasic.SelectedIndex = 2
            Me.M_PVPTactDebuff.SelectedIndex = 0
            Me.M_PVPCastReact.Checked = True
            Me.M_PVP_TactKite.SelectedIndex = 1
            Me.M_PVPSizeMed.Checked = True
            Me.M_PVP_TactPush.SelectedIndex = 1
            Me.M_PVPMobName.Text = "0"
            Me.M_PVPMobName.Enabled = True
            Me.M_PVP_TactRescue.SelectedIndex = 0
            Me.M_PVP_TactSkill.SelectedIndex = 0

        End If
    End Sub

    ''' <summary>
    ''' Removes the selected record from both the collection and the list, then selects New Entry so
    ''' the editor returns to its defaults.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If M_PVPTactList.SelectedItem <> "New Entry" Then
            M_PVPTactics.Remove(M_PVPTactList.SelectedItem)
            M_PVPTactList.Items.Remove(M_PVPTactList.SelectedItem)
        End If
        M_PVPTactList.SelectedItem = "New Entry"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' Any existing record under this name is dropped first so the Add below can reuse the key.
        If M_PVPTactics.Contains(M_PVPMobName.Text) Then
            M_PVPTactics.Remove(M_PVPMobName.Text)
        End If
        If Not M_PVPTactList.Items.Contains(M_PVPMobName.Text) Then
            M_PVPTactList.Items.Add(M_PVPMobName.Text)
        End If

        ' Combo indexes start at 0 while the reverse tables are read at index + 1; SelectedIndex 2
        ' reads entry 3.
        Dim tactic_basic As String = TACT_BASIC2(M_PVP_TactBasic.SelectedIndex + 1)
        Dim tactic_skill As String
        ' For Custom, the spinner's number is stored instead of a token, which is what the
        ' loader's Contains check tells apart.
        If TACT_SKILL2(M_PVP_TactSkill.SelectedIndex + 1) = "Custom" Then
            tactic_skill = M_PVPskillcount.Value
        Else
            tactic_skill = TACT_SKILL2(M_PVP_TactSkill.SelectedIndex + 1)
        End If
        Dim tactic_kite As String = TACT_KITE2(M_PVP_TactKite.SelectedIndex + 1)

        Dim tactic_PassReact As String = "CAST_REACT"

        If M_PVPCastPassive.Checked Then
            tactic_PassReact = "CAST_PASSIVE"
        End If

        Dim tactic_push As String = TACT_PUSH2(M_PVP_TactPush.SelectedIndex + 1)

        Dim tactic_debuff As String

        ' Debuff index 0 means never; any other choice stores the skill picked in the type combo.
        If M_PVPTactDebuff.SelectedIndex = 0 Then
            tactic_debuff = "DEBUFF_NEVER"
        Else
            tactic_debuff = DEBUFF_SKILL2(M_PVPDebuff_Type.SelectedIndex + 1)
        End If

        Dim tactic_size As String = "SIZE_UNDEFINED"
        ' The first checked size button wins; if none is checked, SIZE_UNDEFINED stays.
        Select Case True
            Case M_PVPSizeSmall.Checked
                tactic_size = "SIZE_SMALL"
            Case M_PVPSizeMed.Checked
                tactic_size = "SIZE_MEDIUM"
            Case M_PVPSizeLarge.Checked
                tactic_size = "SIZE_LARGE"
        End Select

        Dim tactic_rescue As String = TACT_RESCUE2(M_PVP_TactRescue.SelectedIndex + 1)

        ' Dim tactics(7) gives eight slots, in the order the loader reads them.
        Dim tactics(7) As String
        tactics(0) = tactic_basic
        tactics(1) = tactic_skill
        tactics(2) = tactic_kite
        tactics(3) = tactic_PassReact
        tactics(4) = tactic_push
        tactics(5) = tactic_debuff
        tactics(6) = tactic_size
        tactics(7) = tactic_rescue

        M_PVPTactics.Add(tactics, M_PVPMobName.Text)
        ' Locks the name after saving, as the loader does for existing entries.
        M_PVPMobName.Enabled = False

    End Sub

    Private Sub M_TactSkill_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_TactSkill.SelectedIndexChanged
        ' The count spinner is enabled only when Custom is chosen.
        If M_TactSkill.SelectedIndex = TACT_SKILL("Custom") Then
            M_skillcount.Enabled = True
        Else
            M_skillcount.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same Custom rule to the H_ skill combo and its count spinner.
    ''' </summary>
    Private Sub H_TactSkill_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H_TactSkill.SelectedIndexChanged
        If H_TactSkill.SelectedIndex = TACT_SKILL("Custom") Then
            H_Skillcount.Enabled = True
        Else
            H_Skillcount.Enabled = False
        End If
    End Sub

    Private Sub M_TactDebuff_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_TactDebuff.SelectedIndexChanged
    End Sub
End Class
