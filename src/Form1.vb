<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This container holds the non-visual components of the form, so that they can be disposed
    ''' together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so each Sub in this class whose Handles clause names this field is
    ''' attached to the CheckBox the field holds. Assigning another CheckBox to the field detaches
    ''' those handlers from the old object and attaches them to the new one. Friend lets any code in
    ''' the same assembly read or replace the field.
    ''' </summary>
    Friend WithEvents H_UseOrbitWalk As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum. Assigning an out-of-range
    ''' value in code throws ArgumentOutOfRangeException, while text the user types is pulled back
    ''' to the nearest bound when it is validated; with Minimum 0 and Maximum 100, typing 150 leaves
    ''' Value at 100.
    ''' </summary>
    Friend WithEvents H_ChaseGiveUp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' Converting Value with CInt rounds halves to the nearest even number, so 2.5 gives 2 and 3.5
    ''' gives 4. DecimalPlaces sets how many digits are shown.
    ''' </summary>
    Friend WithEvents H_SpawnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents H_FollowStayBack As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged is raised on every change to Value, whether it comes from the arrows, typed
    ''' text or an assignment in code. A handler that writes back to Value, or to a linked control,
    ''' can therefore run again because of its own change.
    ''' </summary>
    Friend WithEvents H_MoveBounds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container for the controls in its Controls collection, which move and hide
    ''' with it. While its Enabled is False each child reports Enabled as False, and each child goes
    ''' back to its own setting once the box is enabled again.
    ''' </summary>
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents H_KiteParanoidStep As System.Windows.Forms.NumericUpDown
    Friend WithEvents H_KiteParanoidThreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents H_KiteStep As System.Windows.Forms.NumericUpDown
    Friend WithEvents H_KiteThreshold As System.Windows.Forms.NumericUpDown
    Friend WithEvents H_KiteBounds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' When ThreeState is on, Checked reads True for both the Checked and the Indeterminate states,
    ''' so code that must tell the two apart reads CheckState instead. CheckedChanged is also raised
    ''' when code sets Checked, not only on a click.
    ''' </summary>
    Friend WithEvents H_ForceKite As System.Windows.Forms.CheckBox
    Friend WithEvents H_KiteParanoid As System.Windows.Forms.CheckBox
    Friend WithEvents H_KiteMonsters As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A RadioButton with AutoCheck on clears the other radio buttons in the same parent container
    ''' when it becomes checked. Reading this choice means testing each button's Checked, and until
    ''' one is checked all three read False, so a reader needs a default for that case.
    ''' </summary>
    Friend WithEvents H_UseSkillOnly3 As System.Windows.Forms.RadioButton
    Friend WithEvents H_UseSkillOnly2 As System.Windows.Forms.RadioButton
    Friend WithEvents H_UseSkillOnly1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Increment sets how far one arrow click or arrow key moves Value, and a step that would pass
    ''' Maximum or Minimum stops at that bound. For example, with Increment 5 and Maximum 12,
    ''' stepping up from 10 gives 12.
    ''' </summary>
    Friend WithEvents H_AutoSkillLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents H_UseAutoSkill As System.Windows.Forms.CheckBox
    Friend WithEvents H_AutoSkillDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents H_UseAutoSkill_MinSP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents H_UseAutoQuicken As System.Windows.Forms.CheckBox
    Friend WithEvents H_UseAutoGuard As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Setting Checked in code raises CheckedChanged only when the value actually changes, so
    ''' assigning the value the box already holds runs no handler.
    ''' </summary>
    Friend WithEvents H_PVPmode As System.Windows.Forms.CheckBox
    Friend WithEvents H_AggroDist As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents H_DoNotChase As System.Windows.Forms.CheckBox
    Friend WithEvents H_AssumeHomun As System.Windows.Forms.CheckBox
    Friend WithEvents H_UseDanceAttack As System.Windows.Forms.CheckBox
    Friend WithEvents H_SuperPassive As System.Windows.Forms.CheckBox
    Friend WithEvents H_AggroSP As System.Windows.Forms.NumericUpDown
    Friend WithEvents H_AggroHP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Child controls of a SplitContainer sit in its Panel1 and Panel2, not directly in its own
    ''' Controls collection. SplitterDistance is the size of Panel1 in pixels (its width when the
    ''' splitter is vertical) and must fit between the minimum sizes of the two panels.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' ListBox.SelectedIndex counts from 0 and is -1 when nothing is selected, whereas Collection
    ''' positions count from 1. If a list and a Collection hold the same entries in the same order,
    ''' list index 0 matches Collection item 1. Check for -1 before using the index.
    ''' </summary>
    Friend WithEvents M_TactList As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Click on a Button is raised by a mouse click and also by Enter or Space while the button has
    ''' focus, so a handler attached through Handles runs for keyboard use as well.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' An empty TextBox gives an empty string from Text rather than Nothing, so detecting a blank
    ''' entry needs a length or Trim check. TextChanged is raised on each keystroke and on each
    ''' assignment in code.
    ''' </summary>
    Friend WithEvents M_MobName As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents M_MID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Radio buttons form one group per parent container: checking one clears every other
    ''' auto-checking radio button with the same parent. Which buttons belong together therefore
    ''' depends on where each one is placed, not on declaration order or on the numbers in their
    ''' names.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' ListBox.Items holds Objects and shows each one through ToString unless DisplayMember is set.
    ''' Inserting or removing an item shifts the index of each item after it, so a parallel
    ''' collection indexed the same way has to shift in step; removing item 0 of three moves the old
    ''' index 2 to 1.
    ''' </summary>
    Friend WithEvents H_TactList As System.Windows.Forms.ListBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents H_MID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents H_MobName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndexChanged can also be raised by code, for example when SelectedIndex is assigned
    ''' or the selected item is removed, so a handler may run with SelectedIndex already at -1.
    ''' </summary>
    Friend WithEvents M_PVPTactList As System.Windows.Forms.ListBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The same parent-container rule applies here. M_PVPCastPassive and M_PVPCastReact exclude
    ''' each other only while both stay inside the same container.
    ''' </summary>
    Friend WithEvents M_PVPCastPassive As System.Windows.Forms.RadioButton
    Friend WithEvents M_PVPCastReact As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The four size choices exclude each other only while all four stay in one container. Checking
    ''' one through code also clears the others, and this raises CheckedChanged on each button that
    ''' changes.
    ''' </summary>
    Friend WithEvents M_PVPSizeLarge As System.Windows.Forms.RadioButton
    Friend WithEvents M_PVPSizeSmall As System.Windows.Forms.RadioButton
    Friend WithEvents M_PVPSizeMed As System.Windows.Forms.RadioButton
    Friend WithEvents M_PVPSizeUndef As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' MaxLength limits only what the user types or pastes; a longer string assigned to Text from
    ''' code is kept whole.
    ''' </summary>
    Friend WithEvents M_PVPMobName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 until an item is chosen, and SelectedItem is then Nothing.
    ''' Reading either one before a choice is made needs a guard.
    ''' </summary>
    Friend WithEvents M_PVP_TactBasic As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' With DropDownStyle set to DropDownList the user can only pick a listed item. With the
    ''' default DropDown style the user can type free text, so Text may match no item while
    ''' SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents M_PVP_TactKite As System.Windows.Forms.ComboBox
    Friend WithEvents M_PVP_TactPush As System.Windows.Forms.ComboBox
    Friend WithEvents M_PVP_TactRescue As System.Windows.Forms.ComboBox
    Friend WithEvents M_PVPTactDebuff As System.Windows.Forms.ComboBox
    Friend WithEvents M_PVP_TactSkill As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents M_PVPskillcount As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Items added to a ComboBox keep their insertion order unless Sorted is True. When it is, the
    ''' list is reordered by display text, and an index saved before sorting may point at a
    ''' different item.
    ''' </summary>
    Friend WithEvents M_PVPDebuff_Type As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The -1 and Nothing rule for an unselected ComboBox applies to this group as well.
    ''' </summary>
    Friend WithEvents M_TactSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents M_TactRescue As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents M_Debuff_Type As System.Windows.Forms.ComboBox
    Friend WithEvents M_skillcount As System.Windows.Forms.NumericUpDown
    Friend WithEvents M_TactKite As System.Windows.Forms.ComboBox
    Friend WithEvents M_TactPush As System.Windows.Forms.ComboBox
    Friend WithEvents M_TactCast As System.Windows.Forms.ComboBox
    Friend WithEvents M_TactDebuff As System.Windows.Forms.ComboBox
    Friend WithEvents M_TactSkill As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning SelectedIndex a value below -1, or at or above Items.Count, throws
    ''' ArgumentOutOfRangeException, so an index restored from saved data has to be checked first.
    ''' With four items only -1 through 3 are accepted, and -1 clears the selection.
    ''' </summary>
    Friend WithEvents M_TactBasic As System.Windows.Forms.ComboBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents H_TactSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents H_TactRescue As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Lowering Maximum below the current Value pulls Value down to the new Maximum, and raising
    ''' Minimum above it pushes Value up, so changing the range in code can change the stored
    ''' number.
    ''' </summary>
    Friend WithEvents H_Skillcount As System.Windows.Forms.NumericUpDown
    Friend WithEvents H_TactKite As System.Windows.Forms.ComboBox
    Friend WithEvents H_TactPush As System.Windows.Forms.ComboBox
    Friend WithEvents H_TactCast As System.Windows.Forms.ComboBox
    Friend WithEvents H_TactDebuff As System.Windows.Forms.ComboBox
    Friend WithEvents H_TactSkill As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndexChanged fires when code assigns SelectedIndex as well as when the user picks an
    ''' item. Filling these boxes from saved values therefore runs each attached handler once for
    ''' every assignment that changes the index.
    ''' </summary>
    Friend WithEvents H_TactBasic As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Tooltip text is kept by this ToolTip object, keyed per control, and not by the controls
    ''' themselves. Text for a control therefore has to be set through this object.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' A String field starts as Nothing. It stays Nothing until something assigns a path to it.
    ''' </summary>
    Public ConfigPath As String
End Class
