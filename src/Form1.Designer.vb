Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.H_RestXOff = New System.Windows.Forms.NumericUpDown
        Me.H_RestYOff = New System.Windows.Forms.NumericUpDown
        Me.H_UseOrbitWalk = New System.Windows.Forms.CheckBox
        Me.H_ChaseGiveUp = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.H_SpawnDelay = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.H_FollowStayBack = New System.Windows.Forms.NumericUpDown
        Me.Label25 = New System.Windows.Forms.Label
        Me.H_MoveBounds = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.H_KiteParanoidStep = New System.Windows.Forms.NumericUpDown
        Me.H_KiteParanoidThreshold = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.H_KiteStep = New System.Windows.Forms.NumericUpDown
        Me.H_KiteThreshold = New System.Windows.Forms.NumericUpDown
        Me.H_KiteBounds = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.H_ForceKite = New System.Windows.Forms.CheckBox
        Me.H_KiteParanoid = New System.Windows.Forms.CheckBox
        Me.H_KiteMonsters = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.H_UseSkillOnly3 = New System.Windows.Forms.RadioButton
        Me.H_UseSkillOnly2 = New System.Windows.Forms.RadioButton
        Me.H_UseSkillOnly1 = New System.Windows.Forms.RadioButton
        Me.H_AutoSkillLimit = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.H_UseAutoSkill = New System.Windows.Forms.CheckBox
        Me.H_AutoSkillDelay = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.H_UseAutoSkill_MinSP = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.H_UseAutoQuicken = New System.Windows.Forms.CheckBox
        Me.H_UseAutoGuard = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.H_PVPmode = New System.Windows.Forms.CheckBox
        Me.H_AggroDist = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.H_DoNotChase = New System.Windows.Forms.CheckBox
        Me.H_AssumeHomun = New System.Windows.Forms.CheckBox
        Me.H_UseDanceAttack = New System.Windows.Forms.CheckBox
        Me.H_SuperPassive = New System.Windows.Forms.CheckBox
        Me.H_AggroSP = New System.Windows.Forms.NumericUpDown
        Me.H_AggroHP = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.M_RestXOff = New System.Windows.Forms.NumericUpDown
        Me.M_RestYOff = New System.Windows.Forms.NumericUpDown
        Me.M_UseOrbitWalk = New System.Windows.Forms.CheckBox
        Me.M_UseRouteWalk = New System.Windows.Forms.CheckBox
        Me.M_UseRandWalk = New System.Windows.Forms.CheckBox
        Me.M_ChaseGiveUp = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.M_SpawnDelay = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.M_FollowStayBack = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.M_MoveBounds = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.M_KiteParanoidStep = New System.Windows.Forms.NumericUpDown
        Me.M_KiteParanoidThreshold = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.M_KiteStep = New System.Windows.Forms.NumericUpDown
        Me.M_KiteThreshold = New System.Windows.Forms.NumericUpDown
        Me.M_KiteBounds = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.M_ForceKite = New System.Windows.Forms.CheckBox
        Me.M_KiteParanoid = New System.Windows.Forms.CheckBox
        Me.M_KiteMonsters = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.M_UseSkillOnly3 = New System.Windows.Forms.RadioButton
        Me.M_UseSkillOnly2 = New System.Windows.Forms.RadioButton
        Me.M_UseSkillOnly1 = New System.Windows.Forms.RadioButton
        Me.M_AutoSkillLimit = New System.Windows.Forms.NumericUpDown
        Me.M_UseAutoPushback = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.M_UsePierceSize = New System.Windows.Forms.NumericUpDown
        Me.M_UseAutoSkill = New System.Windows.Forms.CheckBox
        Me.M_AutoSkillDelay = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.M_UseAutoSkill_MinSP = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.M_AutoPushbackThreshold = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.M_AutoMobCount = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.M_UseSacrificeOwner = New System.Windows.Forms.CheckBox
        Me.M_UseProvokeOwner = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.M_UseAutoQuicken = New System.Windows.Forms.CheckBox
        Me.M_UseAutoGuard = New System.Windows.Forms.CheckBox
        Me.M_UseAutoSight = New System.Windows.Forms.CheckBox
        Me.M_UseAutoMag = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.M_PVPmode = New System.Windows.Forms.CheckBox
        Me.M_AggroDist = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.M_DoNotChase = New System.Windows.Forms.CheckBox
        Me.M_AssumeHomun = New System.Windows.Forms.CheckBox
        Me.M_UseDanceAttack = New System.Windows.Forms.CheckBox
        Me.M_SuperPassive = New System.Windows.Forms.CheckBox
        Me.M_AggroSP = New System.Windows.Forms.NumericUpDown
        Me.M_AggroHP = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.H_TactSize = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.H_TactRescue = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.H_Skillcount = New System.Windows.Forms.NumericUpDown
        Me.H_TactKite = New System.Windows.Forms.ComboBox
        Me.H_TactPush = New System.Windows.Forms.ComboBox
        Me.H_TactCast = New System.Windows.Forms.ComboBox
        Me.H_TactDebuff = New System.Windows.Forms.ComboBox
        Me.H_TactSkill = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.H_TactBasic = New System.Windows.Forms.ComboBox
        Me.H_TactList = New System.Windows.Forms.ListBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.H_MID = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.H_MobName = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.M_TactList = New System.Windows.Forms.ListBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.M_TactSize = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.M_TactRescue = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.M_Debuff_Type = New System.Windows.Forms.ComboBox
        Me.M_skillcount = New System.Windows.Forms.NumericUpDown
        Me.M_TactKite = New System.Windows.Forms.ComboBox
        Me.M_TactPush = New System.Windows.Forms.ComboBox
        Me.M_TactCast = New System.Windows.Forms.ComboBox
        Me.M_TactDebuff = New System.Windows.Forms.ComboBox
        Me.M_TactSkill = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.M_TactBasic = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.M_MID = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.M_MobName = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.M_PVPDebuff_Type = New System.Windows.Forms.ComboBox
        Me.M_PVPskillcount = New System.Windows.Forms.NumericUpDown
        Me.M_PVP_TactKite = New System.Windows.Forms.ComboBox
        Me.M_PVP_TactPush = New System.Windows.Forms.ComboBox
        Me.M_PVP_TactRescue = New System.Windows.Forms.ComboBox
        Me.M_PVPTactDebuff = New System.Windows.Forms.ComboBox
        Me.M_PVP_TactSkill = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.M_PVP_TactBasic = New System.Windows.Forms.ComboBox
        Me.M_PVPMobName = New System.Windows.Forms.TextBox
        Me.M_PVPTactList = New System.Windows.Forms.ListBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.M_PVPCastPassive = New System.Windows.Forms.RadioButton
        Me.M_PVPCastReact = New System.Windows.Forms.RadioButton
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.M_PVPSizeLarge = New System.Windows.Forms.RadioButton
        Me.M_PVPSizeSmall = New System.Windows.Forms.RadioButton
        Me.M_PVPSizeMed = New System.Windows.Forms.RadioButton
        Me.M_PVPSizeUndef = New System.Windows.Forms.RadioButton
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label49 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label42 = New System.Windows.Forms.Label
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.Label46 = New System.Windows.Forms.Label
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.RadioButton41 = New System.Windows.Forms.RadioButton
        Me.RadioButton42 = New System.Windows.Forms.RadioButton
        Me.RadioButton43 = New System.Windows.Forms.RadioButton
        Me.RadioButton44 = New System.Windows.Forms.RadioButton
        Me.RadioButton45 = New System.Windows.Forms.RadioButton
        Me.RadioButton46 = New System.Windows.Forms.RadioButton
        Me.RadioButton47 = New System.Windows.Forms.RadioButton
        Me.RadioButton48 = New System.Windows.Forms.RadioButton
        Me.RadioButton49 = New System.Windows.Forms.RadioButton
        Me.RadioButton50 = New System.Windows.Forms.RadioButton
        Me.RadioButton51 = New System.Windows.Forms.RadioButton
        Me.RadioButton52 = New System.Windows.Forms.RadioButton
        Me.RadioButton53 = New System.Windows.Forms.RadioButton
        Me.RadioButton54 = New System.Windows.Forms.RadioButton
        Me.RadioButton55 = New System.Windows.Forms.RadioButton
        Me.RadioButton56 = New System.Windows.Forms.RadioButton
        Me.RadioButton57 = New System.Windows.Forms.RadioButton
        Me.RadioButton58 = New System.Windows.Forms.RadioButton
        Me.RadioButton59 = New System.Windows.Forms.RadioButton
        Me.RadioButton60 = New System.Windows.Forms.RadioButton
        Me.RadioButton61 = New System.Windows.Forms.RadioButton
        Me.RadioButton62 = New System.Windows.Forms.RadioButton
        Me.RadioButton63 = New System.Windows.Forms.RadioButton
        Me.RadioButton64 = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.H_RestXOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_RestYOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_ChaseGiveUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_SpawnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_FollowStayBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_MoveBounds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.H_KiteParanoidStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_KiteParanoidThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_KiteStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_KiteThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_KiteBounds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.H_AutoSkillLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_AutoSkillDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_UseAutoSkill_MinSP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.H_AggroDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_AggroSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_AggroHP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.M_RestXOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_RestYOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_ChaseGiveUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_SpawnDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_FollowStayBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_MoveBounds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.M_KiteParanoidStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_KiteParanoidThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_KiteStep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_KiteThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_KiteBounds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.M_AutoSkillLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_UsePierceSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_AutoSkillDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_UseAutoSkill_MinSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_AutoPushbackThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_AutoMobCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.M_AggroDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_AggroSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_AggroHP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.H_Skillcount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H_MID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.M_skillcount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_MID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.M_PVPskillcount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(1, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(679, 371)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(671, 345)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Homunculus"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.H_RestXOff)
        Me.GroupBox5.Controls.Add(Me.H_RestYOff)
        Me.GroupBox5.Controls.Add(Me.H_UseOrbitWalk)
        Me.GroupBox5.Controls.Add(Me.H_ChaseGiveUp)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.H_SpawnDelay)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.H_FollowStayBack)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.H_MoveBounds)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Location = New System.Drawing.Point(339, 123)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(323, 112)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Movement"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Return to this location when owner sits:"
        '
        'H_RestXOff
        '
        Me.H_RestXOff.Location = New System.Drawing.Point(213, 85)
        Me.H_RestXOff.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.H_RestXOff.Minimum = New Decimal(New Integer() {4, 0, 0, -2147483648})
        Me.H_RestXOff.Name = "H_RestXOff"
        Me.H_RestXOff.Size = New System.Drawing.Size(36, 20)
        Me.H_RestXOff.TabIndex = 15
        Me.H_RestXOff.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'H_RestYOff
        '
        Me.H_RestYOff.Location = New System.Drawing.Point(255, 84)
        Me.H_RestYOff.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.H_RestYOff.Minimum = New Decimal(New Integer() {4, 0, 0, -2147483648})
        Me.H_RestYOff.Name = "H_RestYOff"
        Me.H_RestYOff.Size = New System.Drawing.Size(39, 20)
        Me.H_RestYOff.TabIndex = 14
        '
        'H_UseOrbitWalk
        '
        Me.H_UseOrbitWalk.AutoSize = True
        Me.H_UseOrbitWalk.Location = New System.Drawing.Point(7, 64)
        Me.H_UseOrbitWalk.Name = "H_UseOrbitWalk"
        Me.H_UseOrbitWalk.Size = New System.Drawing.Size(128, 17)
        Me.H_UseOrbitWalk.TabIndex = 13
        Me.H_UseOrbitWalk.Text = "Orbit owner when idle"
        Me.H_UseOrbitWalk.UseVisualStyleBackColor = True
        '
        'H_ChaseGiveUp
        '
        Me.H_ChaseGiveUp.Location = New System.Drawing.Point(255, 39)
        Me.H_ChaseGiveUp.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.H_ChaseGiveUp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.H_ChaseGiveUp.Name = "H_ChaseGiveUp"
        Me.H_ChaseGiveUp.Size = New System.Drawing.Size(59, 20)
        Me.H_ChaseGiveUp.TabIndex = 10
        Me.H_ChaseGiveUp.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(163, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 13)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Chase Persistance"
        '
        'H_SpawnDelay
        '
        Me.H_SpawnDelay.Increment = New Decimal(New Integer() {250, 0, 0, 0})
        Me.H_SpawnDelay.Location = New System.Drawing.Point(255, 12)
        Me.H_SpawnDelay.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.H_SpawnDelay.Name = "H_SpawnDelay"
        Me.H_SpawnDelay.Size = New System.Drawing.Size(59, 20)
        Me.H_SpawnDelay.TabIndex = 8
        Me.H_SpawnDelay.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(163, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Spawn Delay"
        '
        'H_FollowStayBack
        '
        Me.H_FollowStayBack.Location = New System.Drawing.Point(98, 14)
        Me.H_FollowStayBack.Name = "H_FollowStayBack"
        Me.H_FollowStayBack.Size = New System.Drawing.Size(59, 20)
        Me.H_FollowStayBack.TabIndex = 6
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(82, 13)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "Follow Distance"
        '
        'H_MoveBounds
        '
        Me.H_MoveBounds.Location = New System.Drawing.Point(98, 37)
        Me.H_MoveBounds.Name = "H_MoveBounds"
        Me.H_MoveBounds.Size = New System.Drawing.Size(59, 20)
        Me.H_MoveBounds.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 13)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Movement Bounds"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.H_KiteParanoidStep)
        Me.GroupBox6.Controls.Add(Me.H_KiteParanoidThreshold)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.H_KiteStep)
        Me.GroupBox6.Controls.Add(Me.H_KiteThreshold)
        Me.GroupBox6.Controls.Add(Me.H_KiteBounds)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.H_ForceKite)
        Me.GroupBox6.Controls.Add(Me.H_KiteParanoid)
        Me.GroupBox6.Controls.Add(Me.H_KiteMonsters)
        Me.GroupBox6.Location = New System.Drawing.Point(338, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(324, 111)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Kiting"
        '
        'H_KiteParanoidStep
        '
        Me.H_KiteParanoidStep.Location = New System.Drawing.Point(256, 63)
        Me.H_KiteParanoidStep.Name = "H_KiteParanoidStep"
        Me.H_KiteParanoidStep.Size = New System.Drawing.Size(59, 20)
        Me.H_KiteParanoidStep.TabIndex = 12
        '
        'H_KiteParanoidThreshold
        '
        Me.H_KiteParanoidThreshold.Location = New System.Drawing.Point(256, 86)
        Me.H_KiteParanoidThreshold.Name = "H_KiteParanoidThreshold"
        Me.H_KiteParanoidThreshold.Size = New System.Drawing.Size(59, 20)
        Me.H_KiteParanoidThreshold.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(164, 88)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(94, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Paranoid Distance"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(164, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(74, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Paranoid Step"
        '
        'H_KiteStep
        '
        Me.H_KiteStep.Location = New System.Drawing.Point(256, 13)
        Me.H_KiteStep.Name = "H_KiteStep"
        Me.H_KiteStep.Size = New System.Drawing.Size(59, 20)
        Me.H_KiteStep.TabIndex = 8
        '
        'H_KiteThreshold
        '
        Me.H_KiteThreshold.Location = New System.Drawing.Point(256, 37)
        Me.H_KiteThreshold.Name = "H_KiteThreshold"
        Me.H_KiteThreshold.Size = New System.Drawing.Size(59, 20)
        Me.H_KiteThreshold.TabIndex = 7
        '
        'H_KiteBounds
        '
        Me.H_KiteBounds.Location = New System.Drawing.Point(99, 81)
        Me.H_KiteBounds.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.H_KiteBounds.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.H_KiteBounds.Name = "H_KiteBounds"
        Me.H_KiteBounds.Size = New System.Drawing.Size(59, 20)
        Me.H_KiteBounds.TabIndex = 6
        Me.H_KiteBounds.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(164, 39)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 13)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Kite Distance"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 13)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Kite Bounds"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(164, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 13)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Kite Step Size"
        '
        'H_ForceKite
        '
        Me.H_ForceKite.AutoSize = True
        Me.H_ForceKite.Location = New System.Drawing.Point(10, 64)
        Me.H_ForceKite.Name = "H_ForceKite"
        Me.H_ForceKite.Size = New System.Drawing.Size(119, 17)
        Me.H_ForceKite.TabIndex = 2
        Me.H_ForceKite.Text = "Kite on nonranged?"
        Me.H_ForceKite.UseVisualStyleBackColor = True
        '
        'H_KiteParanoid
        '
        Me.H_KiteParanoid.AutoSize = True
        Me.H_KiteParanoid.Location = New System.Drawing.Point(10, 41)
        Me.H_KiteParanoid.Name = "H_KiteParanoid"
        Me.H_KiteParanoid.Size = New System.Drawing.Size(122, 17)
        Me.H_KiteParanoid.TabIndex = 1
        Me.H_KiteParanoid.Text = "Kite before attacked"
        Me.H_KiteParanoid.UseVisualStyleBackColor = True
        '
        'H_KiteMonsters
        '
        Me.H_KiteMonsters.AutoSize = True
        Me.H_KiteMonsters.Location = New System.Drawing.Point(10, 20)
        Me.H_KiteMonsters.Name = "H_KiteMonsters"
        Me.H_KiteMonsters.Size = New System.Drawing.Size(140, 17)
        Me.H_KiteMonsters.TabIndex = 0
        Me.H_KiteMonsters.Text = "Kite away from monsters"
        Me.H_KiteMonsters.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox2)
        Me.GroupBox7.Controls.Add(Me.H_UseSkillOnly3)
        Me.GroupBox7.Controls.Add(Me.H_UseSkillOnly2)
        Me.GroupBox7.Controls.Add(Me.H_UseSkillOnly1)
        Me.GroupBox7.Controls.Add(Me.H_AutoSkillLimit)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.H_UseAutoSkill)
        Me.GroupBox7.Controls.Add(Me.H_AutoSkillDelay)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.H_UseAutoSkill_MinSP)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.H_UseAutoQuicken)
        Me.GroupBox7.Controls.Add(Me.H_UseAutoGuard)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 123)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(324, 138)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Skill Use"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.Location = New System.Drawing.Point(7, 116)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(137, 17)
        Me.CheckBox2.TabIndex = 31
        Me.CheckBox2.Text = "Homun Skills are boring"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'H_UseSkillOnly3
        '
        Me.H_UseSkillOnly3.AutoSize = True
        Me.H_UseSkillOnly3.Location = New System.Drawing.Point(190, 56)
        Me.H_UseSkillOnly3.Name = "H_UseSkillOnly3"
        Me.H_UseSkillOnly3.Size = New System.Drawing.Size(111, 17)
        Me.H_UseSkillOnly3.TabIndex = 30
        Me.H_UseSkillOnly3.Text = "Skill while chasing"
        Me.H_UseSkillOnly3.UseVisualStyleBackColor = True
        '
        'H_UseSkillOnly2
        '
        Me.H_UseSkillOnly2.AutoSize = True
        Me.H_UseSkillOnly2.Location = New System.Drawing.Point(190, 33)
        Me.H_UseSkillOnly2.Name = "H_UseSkillOnly2"
        Me.H_UseSkillOnly2.Size = New System.Drawing.Size(68, 17)
        Me.H_UseSkillOnly2.TabIndex = 29
        Me.H_UseSkillOnly2.Text = "Skill Only"
        Me.H_UseSkillOnly2.UseVisualStyleBackColor = True
        '
        'H_UseSkillOnly1
        '
        Me.H_UseSkillOnly1.AutoSize = True
        Me.H_UseSkillOnly1.Checked = True
        Me.H_UseSkillOnly1.Location = New System.Drawing.Point(190, 10)
        Me.H_UseSkillOnly1.Name = "H_UseSkillOnly1"
        Me.H_UseSkillOnly1.Size = New System.Drawing.Size(86, 17)
        Me.H_UseSkillOnly1.TabIndex = 28
        Me.H_UseSkillOnly1.TabStop = True
        Me.H_UseSkillOnly1.Text = "Skill + attack"
        Me.H_UseSkillOnly1.UseVisualStyleBackColor = True
        '
        'H_AutoSkillLimit
        '
        Me.H_AutoSkillLimit.Location = New System.Drawing.Point(103, 41)
        Me.H_AutoSkillLimit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.H_AutoSkillLimit.Name = "H_AutoSkillLimit"
        Me.H_AutoSkillLimit.Size = New System.Drawing.Size(66, 20)
        Me.H_AutoSkillLimit.TabIndex = 27
        Me.H_AutoSkillLimit.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 13)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "Skill Use Limit"
        '
        'H_UseAutoSkill
        '
        Me.H_UseAutoSkill.AutoSize = True
        Me.H_UseAutoSkill.Location = New System.Drawing.Point(12, 15)
        Me.H_UseAutoSkill.Name = "H_UseAutoSkill"
        Me.H_UseAutoSkill.Size = New System.Drawing.Size(106, 17)
        Me.H_UseAutoSkill.TabIndex = 23
        Me.H_UseAutoSkill.Text = "Use Attack Skills"
        Me.H_UseAutoSkill.UseVisualStyleBackColor = True
        '
        'H_AutoSkillDelay
        '
        Me.H_AutoSkillDelay.Location = New System.Drawing.Point(102, 89)
        Me.H_AutoSkillDelay.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.H_AutoSkillDelay.Name = "H_AutoSkillDelay"
        Me.H_AutoSkillDelay.Size = New System.Drawing.Size(66, 20)
        Me.H_AutoSkillDelay.TabIndex = 22
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 13)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "Skill Delay"
        '
        'H_UseAutoSkill_MinSP
        '
        Me.H_UseAutoSkill_MinSP.Location = New System.Drawing.Point(102, 63)
        Me.H_UseAutoSkill_MinSP.Name = "H_UseAutoSkill_MinSP"
        Me.H_UseAutoSkill_MinSP.Size = New System.Drawing.Size(66, 20)
        Me.H_UseAutoSkill_MinSP.TabIndex = 18
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 62)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(64, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Reserve SP"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(187, 78)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 13)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Use Buffs"
        '
        'H_UseAutoQuicken
        '
        Me.H_UseAutoQuicken.AutoSize = True
        Me.H_UseAutoQuicken.Location = New System.Drawing.Point(190, 95)
        Me.H_UseAutoQuicken.Name = "H_UseAutoQuicken"
        Me.H_UseAutoQuicken.Size = New System.Drawing.Size(108, 17)
        Me.H_UseAutoQuicken.TabIndex = 3
        Me.H_UseAutoQuicken.Text = "Flitting/U.Escape"
        Me.H_UseAutoQuicken.UseVisualStyleBackColor = True
        '
        'H_UseAutoGuard
        '
        Me.H_UseAutoGuard.AutoSize = True
        Me.H_UseAutoGuard.Location = New System.Drawing.Point(190, 116)
        Me.H_UseAutoGuard.Name = "H_UseAutoGuard"
        Me.H_UseAutoGuard.Size = New System.Drawing.Size(95, 17)
        Me.H_UseAutoGuard.TabIndex = 2
        Me.H_UseAutoGuard.Text = "Amistr Bulwark"
        Me.H_UseAutoGuard.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.H_PVPmode)
        Me.GroupBox8.Controls.Add(Me.H_AggroDist)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.H_DoNotChase)
        Me.GroupBox8.Controls.Add(Me.H_AssumeHomun)
        Me.GroupBox8.Controls.Add(Me.H_UseDanceAttack)
        Me.GroupBox8.Controls.Add(Me.H_SuperPassive)
        Me.GroupBox8.Controls.Add(Me.H_AggroSP)
        Me.GroupBox8.Controls.Add(Me.H_AggroHP)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(324, 111)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Options"
        '
        'H_PVPmode
        '
        Me.H_PVPmode.AutoSize = True
        Me.H_PVPmode.Location = New System.Drawing.Point(183, 42)
        Me.H_PVPmode.Name = "H_PVPmode"
        Me.H_PVPmode.Size = New System.Drawing.Size(83, 17)
        Me.H_PVPmode.TabIndex = 10
        Me.H_PVPmode.Text = "Enable PVP"
        Me.H_PVPmode.UseVisualStyleBackColor = True
        '
        'H_AggroDist
        '
        Me.H_AggroDist.Location = New System.Drawing.Point(102, 44)
        Me.H_AggroDist.Name = "H_AggroDist"
        Me.H_AggroDist.Size = New System.Drawing.Size(59, 20)
        Me.H_AggroDist.TabIndex = 9
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 46)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 13)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "Aggro Range"
        '
        'H_DoNotChase
        '
        Me.H_DoNotChase.AutoSize = True
        Me.H_DoNotChase.Location = New System.Drawing.Point(183, 65)
        Me.H_DoNotChase.Name = "H_DoNotChase"
        Me.H_DoNotChase.Size = New System.Drawing.Size(129, 17)
        Me.H_DoNotChase.TabIndex = 7
        Me.H_DoNotChase.Text = "Don't chase (Shooter)"
        Me.H_DoNotChase.UseVisualStyleBackColor = True
        '
        'H_AssumeHomun
        '
        Me.H_AssumeHomun.AutoSize = True
        Me.H_AssumeHomun.Location = New System.Drawing.Point(10, 65)
        Me.H_AssumeHomun.Name = "H_AssumeHomun"
        Me.H_AssumeHomun.Size = New System.Drawing.Size(98, 17)
        Me.H_AssumeHomun.TabIndex = 6
        Me.H_AssumeHomun.Text = "Friend my Merc"
        Me.H_AssumeHomun.UseVisualStyleBackColor = True
        '
        'H_UseDanceAttack
        '
        Me.H_UseDanceAttack.AutoSize = True
        Me.H_UseDanceAttack.Location = New System.Drawing.Point(183, 88)
        Me.H_UseDanceAttack.Name = "H_UseDanceAttack"
        Me.H_UseDanceAttack.Size = New System.Drawing.Size(126, 17)
        Me.H_UseDanceAttack.TabIndex = 5
        Me.H_UseDanceAttack.Text = "Dance ASPD bypass"
        Me.H_UseDanceAttack.UseVisualStyleBackColor = True
        '
        'H_SuperPassive
        '
        Me.H_SuperPassive.AutoSize = True
        Me.H_SuperPassive.Location = New System.Drawing.Point(10, 88)
        Me.H_SuperPassive.Name = "H_SuperPassive"
        Me.H_SuperPassive.Size = New System.Drawing.Size(156, 17)
        Me.H_SuperPassive.TabIndex = 4
        Me.H_SuperPassive.Text = "Do not attack unless told to"
        Me.H_SuperPassive.UseVisualStyleBackColor = True
        '
        'H_AggroSP
        '
        Me.H_AggroSP.Location = New System.Drawing.Point(250, 18)
        Me.H_AggroSP.Name = "H_AggroSP"
        Me.H_AggroSP.Size = New System.Drawing.Size(59, 20)
        Me.H_AggroSP.TabIndex = 3
        '
        'H_AggroHP
        '
        Me.H_AggroHP.Location = New System.Drawing.Point(102, 18)
        Me.H_AggroHP.Name = "H_AggroHP"
        Me.H_AggroHP.Size = New System.Drawing.Size(59, 20)
        Me.H_AggroHP.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(180, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(71, 13)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Aggro SP min"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Aggro HP min"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(671, 345)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Mercenary"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.M_RestXOff)
        Me.GroupBox4.Controls.Add(Me.M_RestYOff)
        Me.GroupBox4.Controls.Add(Me.M_UseOrbitWalk)
        Me.GroupBox4.Controls.Add(Me.M_UseRouteWalk)
        Me.GroupBox4.Controls.Add(Me.M_UseRandWalk)
        Me.GroupBox4.Controls.Add(Me.M_ChaseGiveUp)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.M_SpawnDelay)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.M_FollowStayBack)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.M_MoveBounds)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Location = New System.Drawing.Point(338, 123)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(323, 146)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Movement"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(4, 125)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(192, 13)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Return to this location when owner sits:"
        '
        'M_RestXOff
        '
        Me.M_RestXOff.Location = New System.Drawing.Point(213, 119)
        Me.M_RestXOff.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.M_RestXOff.Minimum = New Decimal(New Integer() {4, 0, 0, -2147483648})
        Me.M_RestXOff.Name = "M_RestXOff"
        Me.M_RestXOff.Size = New System.Drawing.Size(36, 20)
        Me.M_RestXOff.TabIndex = 15
        Me.M_RestXOff.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'M_RestYOff
        '
        Me.M_RestYOff.Location = New System.Drawing.Point(255, 118)
        Me.M_RestYOff.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.M_RestYOff.Minimum = New Decimal(New Integer() {4, 0, 0, -2147483648})
        Me.M_RestYOff.Name = "M_RestYOff"
        Me.M_RestYOff.Size = New System.Drawing.Size(39, 20)
        Me.M_RestYOff.TabIndex = 14
        '
        'M_UseOrbitWalk
        '
        Me.M_UseOrbitWalk.AutoSize = True
        Me.M_UseOrbitWalk.Location = New System.Drawing.Point(9, 95)
        Me.M_UseOrbitWalk.Name = "M_UseOrbitWalk"
        Me.M_UseOrbitWalk.Size = New System.Drawing.Size(128, 17)
        Me.M_UseOrbitWalk.TabIndex = 13
        Me.M_UseOrbitWalk.Text = "Orbit owner when idle"
        Me.M_UseOrbitWalk.UseVisualStyleBackColor = True
        '
        'M_UseRouteWalk
        '
        Me.M_UseRouteWalk.AutoSize = True
        Me.M_UseRouteWalk.Location = New System.Drawing.Point(9, 78)
        Me.M_UseRouteWalk.Name = "M_UseRouteWalk"
        Me.M_UseRouteWalk.Size = New System.Drawing.Size(240, 17)
        Me.M_UseRouteWalk.TabIndex = 12
        Me.M_UseRouteWalk.Text = "Try to follow a route when idle (May not work)"
        Me.ToolTip1.SetToolTip(Me.M_UseRouteWalk, "Propably doesnt work. ")
        Me.M_UseRouteWalk.UseVisualStyleBackColor = True
        '
        'M_UseRandWalk
        '
        Me.M_UseRandWalk.AutoSize = True
        Me.M_UseRandWalk.Location = New System.Drawing.Point(9, 58)
        Me.M_UseRandWalk.Name = "M_UseRandWalk"
        Me.M_UseRandWalk.Size = New System.Drawing.Size(144, 17)
        Me.M_UseRandWalk.TabIndex = 11
        Me.M_UseRandWalk.Text = "Walk randomly when idle"
        Me.M_UseRandWalk.UseVisualStyleBackColor = True
        '
        'M_ChaseGiveUp
        '
        Me.M_ChaseGiveUp.Location = New System.Drawing.Point(255, 39)
        Me.M_ChaseGiveUp.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.M_ChaseGiveUp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.M_ChaseGiveUp.Name = "M_ChaseGiveUp"
        Me.M_ChaseGiveUp.Size = New System.Drawing.Size(59, 20)
        Me.M_ChaseGiveUp.TabIndex = 10
        Me.M_ChaseGiveUp.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(163, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Chase Persistance"
        '
        'M_SpawnDelay
        '
        Me.M_SpawnDelay.Increment = New Decimal(New Integer() {250, 0, 0, 0})
        Me.M_SpawnDelay.Location = New System.Drawing.Point(255, 12)
        Me.M_SpawnDelay.Maximum = New Decimal(New Integer() {2500, 0, 0, 0})
        Me.M_SpawnDelay.Name = "M_SpawnDelay"
        Me.M_SpawnDelay.Size = New System.Drawing.Size(59, 20)
        Me.M_SpawnDelay.TabIndex = 8
        Me.M_SpawnDelay.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(163, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Spawn Delay"
        '
        'M_FollowStayBack
        '
        Me.M_FollowStayBack.Location = New System.Drawing.Point(98, 14)
        Me.M_FollowStayBack.Name = "M_FollowStayBack"
        Me.M_FollowStayBack.Size = New System.Drawing.Size(59, 20)
        Me.M_FollowStayBack.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Follow Distance"
        '
        'M_MoveBounds
        '
        Me.M_MoveBounds.Location = New System.Drawing.Point(98, 37)
        Me.M_MoveBounds.Name = "M_MoveBounds"
        Me.M_MoveBounds.Size = New System.Drawing.Size(59, 20)
        Me.M_MoveBounds.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 39)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Movement Bounds"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.M_KiteParanoidStep)
        Me.GroupBox3.Controls.Add(Me.M_KiteParanoidThreshold)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.M_KiteStep)
        Me.GroupBox3.Controls.Add(Me.M_KiteThreshold)
        Me.GroupBox3.Controls.Add(Me.M_KiteBounds)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.M_ForceKite)
        Me.GroupBox3.Controls.Add(Me.M_KiteParanoid)
        Me.GroupBox3.Controls.Add(Me.M_KiteMonsters)
        Me.GroupBox3.Location = New System.Drawing.Point(337, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(324, 111)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Kiting"
        '
        'M_KiteParanoidStep
        '
        Me.M_KiteParanoidStep.Location = New System.Drawing.Point(256, 58)
        Me.M_KiteParanoidStep.Name = "M_KiteParanoidStep"
        Me.M_KiteParanoidStep.Size = New System.Drawing.Size(59, 20)
        Me.M_KiteParanoidStep.TabIndex = 12
        '
        'M_KiteParanoidThreshold
        '
        Me.M_KiteParanoidThreshold.Location = New System.Drawing.Point(256, 81)
        Me.M_KiteParanoidThreshold.Name = "M_KiteParanoidThreshold"
        Me.M_KiteParanoidThreshold.Size = New System.Drawing.Size(59, 20)
        Me.M_KiteParanoidThreshold.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(164, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Paranoid Distance"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(164, 60)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Paranoid Step"
        '
        'M_KiteStep
        '
        Me.M_KiteStep.Location = New System.Drawing.Point(256, 8)
        Me.M_KiteStep.Name = "M_KiteStep"
        Me.M_KiteStep.Size = New System.Drawing.Size(59, 20)
        Me.M_KiteStep.TabIndex = 8
        '
        'M_KiteThreshold
        '
        Me.M_KiteThreshold.Location = New System.Drawing.Point(256, 32)
        Me.M_KiteThreshold.Name = "M_KiteThreshold"
        Me.M_KiteThreshold.Size = New System.Drawing.Size(59, 20)
        Me.M_KiteThreshold.TabIndex = 7
        '
        'M_KiteBounds
        '
        Me.M_KiteBounds.Location = New System.Drawing.Point(82, 81)
        Me.M_KiteBounds.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.M_KiteBounds.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.M_KiteBounds.Name = "M_KiteBounds"
        Me.M_KiteBounds.Size = New System.Drawing.Size(59, 20)
        Me.M_KiteBounds.TabIndex = 6
        Me.M_KiteBounds.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(164, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Kite Distance"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Kite Bounds"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(164, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Kite Step Size"
        '
        'M_ForceKite
        '
        Me.M_ForceKite.AutoSize = True
        Me.M_ForceKite.Location = New System.Drawing.Point(10, 64)
        Me.M_ForceKite.Name = "M_ForceKite"
        Me.M_ForceKite.Size = New System.Drawing.Size(119, 17)
        Me.M_ForceKite.TabIndex = 2
        Me.M_ForceKite.Text = "Kite on nonranged?"
        Me.M_ForceKite.UseVisualStyleBackColor = True
        '
        'M_KiteParanoid
        '
        Me.M_KiteParanoid.AutoSize = True
        Me.M_KiteParanoid.Location = New System.Drawing.Point(10, 41)
        Me.M_KiteParanoid.Name = "M_KiteParanoid"
        Me.M_KiteParanoid.Size = New System.Drawing.Size(122, 17)
        Me.M_KiteParanoid.TabIndex = 1
        Me.M_KiteParanoid.Text = "Kite before attacked"
        Me.M_KiteParanoid.UseVisualStyleBackColor = True
        '
        'M_KiteMonsters
        '
        Me.M_KiteMonsters.AutoSize = True
        Me.M_KiteMonsters.Location = New System.Drawing.Point(10, 20)
        Me.M_KiteMonsters.Name = "M_KiteMonsters"
        Me.M_KiteMonsters.Size = New System.Drawing.Size(140, 17)
        Me.M_KiteMonsters.TabIndex = 0
        Me.M_KiteMonsters.Text = "Kite away from monsters"
        Me.M_KiteMonsters.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.M_UseSkillOnly3)
        Me.GroupBox2.Controls.Add(Me.M_UseSkillOnly2)
        Me.GroupBox2.Controls.Add(Me.M_UseSkillOnly1)
        Me.GroupBox2.Controls.Add(Me.M_AutoSkillLimit)
        Me.GroupBox2.Controls.Add(Me.M_UseAutoPushback)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.M_UsePierceSize)
        Me.GroupBox2.Controls.Add(Me.M_UseAutoSkill)
        Me.GroupBox2.Controls.Add(Me.M_AutoSkillDelay)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.M_UseAutoSkill_MinSP)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.M_AutoPushbackThreshold)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.M_AutoMobCount)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.M_UseSacrificeOwner)
        Me.GroupBox2.Controls.Add(Me.M_UseProvokeOwner)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.M_UseAutoQuicken)
        Me.GroupBox2.Controls.Add(Me.M_UseAutoGuard)
        Me.GroupBox2.Controls.Add(Me.M_UseAutoSight)
        Me.GroupBox2.Controls.Add(Me.M_UseAutoMag)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 123)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(324, 216)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Skill Use"
        '
        'M_UseSkillOnly3
        '
        Me.M_UseSkillOnly3.AutoSize = True
        Me.M_UseSkillOnly3.Location = New System.Drawing.Point(190, 56)
        Me.M_UseSkillOnly3.Name = "M_UseSkillOnly3"
        Me.M_UseSkillOnly3.Size = New System.Drawing.Size(111, 17)
        Me.M_UseSkillOnly3.TabIndex = 30
        Me.M_UseSkillOnly3.Text = "Skill while chasing"
        Me.M_UseSkillOnly3.UseVisualStyleBackColor = True
        '
        'M_UseSkillOnly2
        '
        Me.M_UseSkillOnly2.AutoSize = True
        Me.M_UseSkillOnly2.Location = New System.Drawing.Point(190, 33)
        Me.M_UseSkillOnly2.Name = "M_UseSkillOnly2"
        Me.M_UseSkillOnly2.Size = New System.Drawing.Size(68, 17)
        Me.M_UseSkillOnly2.TabIndex = 29
        Me.M_UseSkillOnly2.Text = "Skill Only"
        Me.M_UseSkillOnly2.UseVisualStyleBackColor = True
        '
        'M_UseSkillOnly1
        '
        Me.M_UseSkillOnly1.AutoSize = True
        Me.M_UseSkillOnly1.Checked = True
        Me.M_UseSkillOnly1.Location = New System.Drawing.Point(190, 10)
        Me.M_UseSkillOnly1.Name = "M_UseSkillOnly1"
        Me.M_UseSkillOnly1.Size = New System.Drawing.Size(86, 17)
        Me.M_UseSkillOnly1.TabIndex = 28
        Me.M_UseSkillOnly1.TabStop = True
        Me.M_UseSkillOnly1.Text = "Skill + attack"
        Me.M_UseSkillOnly1.UseVisualStyleBackColor = True
        '
        'M_AutoSkillLimit
        '
        Me.M_AutoSkillLimit.Location = New System.Drawing.Point(103, 65)
        Me.M_AutoSkillLimit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.M_AutoSkillLimit.Name = "M_AutoSkillLimit"
        Me.M_AutoSkillLimit.Size = New System.Drawing.Size(66, 20)
        Me.M_AutoSkillLimit.TabIndex = 27
        Me.M_AutoSkillLimit.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'M_UseAutoPushback
        '
        Me.M_UseAutoPushback.AutoSize = True
        Me.M_UseAutoPushback.Location = New System.Drawing.Point(10, 39)
        Me.M_UseAutoPushback.Name = "M_UseAutoPushback"
        Me.M_UseAutoPushback.Size = New System.Drawing.Size(123, 17)
        Me.M_UseAutoPushback.TabIndex = 25
        Me.M_UseAutoPushback.Text = "Use Pushback Skills"
        Me.M_UseAutoPushback.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Skill Use Limit"
        '
        'M_UsePierceSize
        '
        Me.M_UsePierceSize.Location = New System.Drawing.Point(103, 163)
        Me.M_UsePierceSize.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.M_UsePierceSize.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.M_UsePierceSize.Name = "M_UsePierceSize"
        Me.M_UsePierceSize.Size = New System.Drawing.Size(66, 20)
        Me.M_UsePierceSize.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.M_UsePierceSize, "-1: Pierce any size. 0: Pierce small/medium/large monsters, 1: Pierce medium/large" & _
                ", 2: Pierce only large monsters")
        Me.M_UsePierceSize.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'M_UseAutoSkill
        '
        Me.M_UseAutoSkill.AutoSize = True
        Me.M_UseAutoSkill.Location = New System.Drawing.Point(9, 16)
        Me.M_UseAutoSkill.Name = "M_UseAutoSkill"
        Me.M_UseAutoSkill.Size = New System.Drawing.Size(106, 17)
        Me.M_UseAutoSkill.TabIndex = 23
        Me.M_UseAutoSkill.Text = "Use Attack Skills"
        Me.M_UseAutoSkill.UseVisualStyleBackColor = True
        '
        'M_AutoSkillDelay
        '
        Me.M_AutoSkillDelay.Location = New System.Drawing.Point(103, 186)
        Me.M_AutoSkillDelay.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.M_AutoSkillDelay.Name = "M_AutoSkillDelay"
        Me.M_AutoSkillDelay.Size = New System.Drawing.Size(66, 20)
        Me.M_AutoSkillDelay.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 193)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Skill Delay"
        '
        'M_UseAutoSkill_MinSP
        '
        Me.M_UseAutoSkill_MinSP.Location = New System.Drawing.Point(102, 86)
        Me.M_UseAutoSkill_MinSP.Name = "M_UseAutoSkill_MinSP"
        Me.M_UseAutoSkill_MinSP.Size = New System.Drawing.Size(66, 20)
        Me.M_UseAutoSkill_MinSP.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Reserve SP"
        '
        'M_AutoPushbackThreshold
        '
        Me.M_AutoPushbackThreshold.Location = New System.Drawing.Point(103, 134)
        Me.M_AutoPushbackThreshold.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.M_AutoPushbackThreshold.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.M_AutoPushbackThreshold.Name = "M_AutoPushbackThreshold"
        Me.M_AutoPushbackThreshold.Size = New System.Drawing.Size(66, 20)
        Me.M_AutoPushbackThreshold.TabIndex = 16
        Me.M_AutoPushbackThreshold.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Pushback dist"
        '
        'M_AutoMobCount
        '
        Me.M_AutoMobCount.Location = New System.Drawing.Point(102, 107)
        Me.M_AutoMobCount.Name = "M_AutoMobCount"
        Me.M_AutoMobCount.Size = New System.Drawing.Size(66, 20)
        Me.M_AutoMobCount.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Mob size for AoE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Pierce size"
        '
        'M_UseSacrificeOwner
        '
        Me.M_UseSacrificeOwner.AutoSize = True
        Me.M_UseSacrificeOwner.Location = New System.Drawing.Point(190, 192)
        Me.M_UseSacrificeOwner.Name = "M_UseSacrificeOwner"
        Me.M_UseSacrificeOwner.Size = New System.Drawing.Size(85, 17)
        Me.M_UseSacrificeOwner.TabIndex = 6
        Me.M_UseSacrificeOwner.Text = "Sac' (owner)"
        Me.M_UseSacrificeOwner.UseVisualStyleBackColor = True
        '
        'M_UseProvokeOwner
        '
        Me.M_UseProvokeOwner.AutoSize = True
        Me.M_UseProvokeOwner.Location = New System.Drawing.Point(190, 173)
        Me.M_UseProvokeOwner.Name = "M_UseProvokeOwner"
        Me.M_UseProvokeOwner.Size = New System.Drawing.Size(101, 17)
        Me.M_UseProvokeOwner.TabIndex = 5
        Me.M_UseProvokeOwner.Text = "Provoke(owner)"
        Me.M_UseProvokeOwner.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(187, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Use Buffs"
        '
        'M_UseAutoQuicken
        '
        Me.M_UseAutoQuicken.AutoSize = True
        Me.M_UseAutoQuicken.Location = New System.Drawing.Point(190, 95)
        Me.M_UseAutoQuicken.Name = "M_UseAutoQuicken"
        Me.M_UseAutoQuicken.Size = New System.Drawing.Size(101, 17)
        Me.M_UseAutoQuicken.TabIndex = 3
        Me.M_UseAutoQuicken.Text = "Weap. Quicken"
        Me.M_UseAutoQuicken.UseVisualStyleBackColor = True
        '
        'M_UseAutoGuard
        '
        Me.M_UseAutoGuard.AutoSize = True
        Me.M_UseAutoGuard.Location = New System.Drawing.Point(190, 116)
        Me.M_UseAutoGuard.Name = "M_UseAutoGuard"
        Me.M_UseAutoGuard.Size = New System.Drawing.Size(84, 17)
        Me.M_UseAutoGuard.TabIndex = 2
        Me.M_UseAutoGuard.Text = "Guard/Parry"
        Me.M_UseAutoGuard.UseVisualStyleBackColor = True
        '
        'M_UseAutoSight
        '
        Me.M_UseAutoSight.AutoSize = True
        Me.M_UseAutoSight.Location = New System.Drawing.Point(190, 134)
        Me.M_UseAutoSight.Name = "M_UseAutoSight"
        Me.M_UseAutoSight.Size = New System.Drawing.Size(50, 17)
        Me.M_UseAutoSight.TabIndex = 1
        Me.M_UseAutoSight.Text = "Sight"
        Me.M_UseAutoSight.UseVisualStyleBackColor = True
        '
        'M_UseAutoMag
        '
        Me.M_UseAutoMag.AutoSize = True
        Me.M_UseAutoMag.Location = New System.Drawing.Point(190, 153)
        Me.M_UseAutoMag.Name = "M_UseAutoMag"
        Me.M_UseAutoMag.Size = New System.Drawing.Size(75, 17)
        Me.M_UseAutoMag.TabIndex = 0
        Me.M_UseAutoMag.Text = "Magnificat"
        Me.M_UseAutoMag.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.M_PVPmode)
        Me.GroupBox1.Controls.Add(Me.M_AggroDist)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.M_DoNotChase)
        Me.GroupBox1.Controls.Add(Me.M_AssumeHomun)
        Me.GroupBox1.Controls.Add(Me.M_UseDanceAttack)
        Me.GroupBox1.Controls.Add(Me.M_SuperPassive)
        Me.GroupBox1.Controls.Add(Me.M_AggroSP)
        Me.GroupBox1.Controls.Add(Me.M_AggroHP)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 111)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options"
        '
        'M_PVPmode
        '
        Me.M_PVPmode.AutoSize = True
        Me.M_PVPmode.Location = New System.Drawing.Point(183, 42)
        Me.M_PVPmode.Name = "M_PVPmode"
        Me.M_PVPmode.Size = New System.Drawing.Size(83, 17)
        Me.M_PVPmode.TabIndex = 10
        Me.M_PVPmode.Text = "Enable PVP"
        Me.M_PVPmode.UseVisualStyleBackColor = True
        '
        'M_AggroDist
        '
        Me.M_AggroDist.Location = New System.Drawing.Point(102, 44)
        Me.M_AggroDist.Name = "M_AggroDist"
        Me.M_AggroDist.Size = New System.Drawing.Size(59, 20)
        Me.M_AggroDist.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Aggro Range"
        '
        'M_DoNotChase
        '
        Me.M_DoNotChase.AutoSize = True
        Me.M_DoNotChase.Location = New System.Drawing.Point(183, 65)
        Me.M_DoNotChase.Name = "M_DoNotChase"
        Me.M_DoNotChase.Size = New System.Drawing.Size(129, 17)
        Me.M_DoNotChase.TabIndex = 7
        Me.M_DoNotChase.Text = "Don't chase (Shooter)"
        Me.M_DoNotChase.UseVisualStyleBackColor = True
        '
        'M_AssumeHomun
        '
        Me.M_AssumeHomun.AutoSize = True
        Me.M_AssumeHomun.Location = New System.Drawing.Point(10, 65)
        Me.M_AssumeHomun.Name = "M_AssumeHomun"
        Me.M_AssumeHomun.Size = New System.Drawing.Size(108, 17)
        Me.M_AssumeHomun.TabIndex = 6
        Me.M_AssumeHomun.Text = "Friend my Homun"
        Me.M_AssumeHomun.UseVisualStyleBackColor = True
        '
        'M_UseDanceAttack
        '
        Me.M_UseDanceAttack.AutoSize = True
        Me.M_UseDanceAttack.Location = New System.Drawing.Point(183, 88)
        Me.M_UseDanceAttack.Name = "M_UseDanceAttack"
        Me.M_UseDanceAttack.Size = New System.Drawing.Size(126, 17)
        Me.M_UseDanceAttack.TabIndex = 5
        Me.M_UseDanceAttack.Text = "Dance ASPD bypass"
        Me.M_UseDanceAttack.UseVisualStyleBackColor = True
        '
        'M_SuperPassive
        '
        Me.M_SuperPassive.AutoSize = True
        Me.M_SuperPassive.Location = New System.Drawing.Point(10, 88)
        Me.M_SuperPassive.Name = "M_SuperPassive"
        Me.M_SuperPassive.Size = New System.Drawing.Size(156, 17)
        Me.M_SuperPassive.TabIndex = 4
        Me.M_SuperPassive.Text = "Do not attack unless told to"
        Me.M_SuperPassive.UseVisualStyleBackColor = True
        '
        'M_AggroSP
        '
        Me.M_AggroSP.Location = New System.Drawing.Point(250, 18)
        Me.M_AggroSP.Name = "M_AggroSP"
        Me.M_AggroSP.Size = New System.Drawing.Size(59, 20)
        Me.M_AggroSP.TabIndex = 3
        '
        'M_AggroHP
        '
        Me.M_AggroHP.Location = New System.Drawing.Point(102, 18)
        Me.M_AggroHP.Name = "M_AggroHP"
        Me.M_AggroHP.Size = New System.Drawing.Size(59, 20)
        Me.M_AggroHP.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(180, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Aggro SP min"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Aggro HP min"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.H_TactList)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.Label44)
        Me.TabPage4.Controls.Add(Me.H_MID)
        Me.TabPage4.Controls.Add(Me.Label45)
        Me.TabPage4.Controls.Add(Me.H_MobName)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(671, 345)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Homun Tactics"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.H_TactSize)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.H_TactRescue)
        Me.GroupBox10.Controls.Add(Me.Label62)
        Me.GroupBox10.Controls.Add(Me.ComboBox5)
        Me.GroupBox10.Controls.Add(Me.H_Skillcount)
        Me.GroupBox10.Controls.Add(Me.H_TactKite)
        Me.GroupBox10.Controls.Add(Me.H_TactPush)
        Me.GroupBox10.Controls.Add(Me.H_TactCast)
        Me.GroupBox10.Controls.Add(Me.H_TactDebuff)
        Me.GroupBox10.Controls.Add(Me.H_TactSkill)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.H_TactBasic)
        Me.GroupBox10.Location = New System.Drawing.Point(273, 61)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(387, 274)
        Me.GroupBox10.TabIndex = 31
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Overal tactics"
        '
        'H_TactSize
        '
        Me.H_TactSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactSize.FormattingEnabled = True
        Me.H_TactSize.Items.AddRange(New Object() {"Undefined", "Small", "Medium", "Large"})
        Me.H_TactSize.Location = New System.Drawing.Point(100, 162)
        Me.H_TactSize.Name = "H_TactSize"
        Me.H_TactSize.Size = New System.Drawing.Size(100, 21)
        Me.H_TactSize.TabIndex = 17
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 165)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 13)
        Me.Label43.TabIndex = 16
        Me.Label43.Text = "Size:"
        '
        'H_TactRescue
        '
        Me.H_TactRescue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactRescue.FormattingEnabled = True
        Me.H_TactRescue.Items.AddRange(New Object() {"Never", "Rescue All", "Rescue Retainer"})
        Me.H_TactRescue.Location = New System.Drawing.Point(100, 186)
        Me.H_TactRescue.Name = "H_TactRescue"
        Me.H_TactRescue.Size = New System.Drawing.Size(100, 21)
        Me.H_TactRescue.TabIndex = 15
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 189)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(47, 13)
        Me.Label62.TabIndex = 14
        Me.Label62.Text = "Rescue:"
        '
        'ComboBox5
        '
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(206, 117)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox5.TabIndex = 13
        '
        'H_Skillcount
        '
        Me.H_Skillcount.Location = New System.Drawing.Point(206, 49)
        Me.H_Skillcount.Name = "H_Skillcount"
        Me.H_Skillcount.Size = New System.Drawing.Size(75, 20)
        Me.H_Skillcount.TabIndex = 12
        '
        'H_TactKite
        '
        Me.H_TactKite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactKite.FormattingEnabled = True
        Me.H_TactKite.Items.AddRange(New Object() {"Never", "React", "Always"})
        Me.H_TactKite.Location = New System.Drawing.Point(100, 70)
        Me.H_TactKite.Name = "H_TactKite"
        Me.H_TactKite.Size = New System.Drawing.Size(100, 21)
        Me.H_TactKite.TabIndex = 11
        '
        'H_TactPush
        '
        Me.H_TactPush.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactPush.Enabled = False
        Me.H_TactPush.FormattingEnabled = True
        Me.H_TactPush.Items.AddRange(New Object() {"Never", "Off self", "Off self+friend"})
        Me.H_TactPush.Location = New System.Drawing.Point(100, 93)
        Me.H_TactPush.Name = "H_TactPush"
        Me.H_TactPush.Size = New System.Drawing.Size(100, 21)
        Me.H_TactPush.TabIndex = 10
        '
        'H_TactCast
        '
        Me.H_TactCast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactCast.FormattingEnabled = True
        Me.H_TactCast.Items.AddRange(New Object() {"Yes (react)", "No (passive)"})
        Me.H_TactCast.Location = New System.Drawing.Point(100, 140)
        Me.H_TactCast.Name = "H_TactCast"
        Me.H_TactCast.Size = New System.Drawing.Size(100, 21)
        Me.H_TactCast.TabIndex = 9
        '
        'H_TactDebuff
        '
        Me.H_TactDebuff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactDebuff.Enabled = False
        Me.H_TactDebuff.FormattingEnabled = True
        Me.H_TactDebuff.Items.AddRange(New Object() {"Never", "While Attacking", "While Chasing"})
        Me.H_TactDebuff.Location = New System.Drawing.Point(100, 117)
        Me.H_TactDebuff.Name = "H_TactDebuff"
        Me.H_TactDebuff.Size = New System.Drawing.Size(100, 21)
        Me.H_TactDebuff.TabIndex = 8
        '
        'H_TactSkill
        '
        Me.H_TactSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactSkill.FormattingEnabled = True
        Me.H_TactSkill.Items.AddRange(New Object() {"Default (config)", "Always", "Never", "This many times"})
        Me.H_TactSkill.Location = New System.Drawing.Point(100, 48)
        Me.H_TactSkill.Name = "H_TactSkill"
        Me.H_TactSkill.Size = New System.Drawing.Size(100, 21)
        Me.H_TactSkill.TabIndex = 7
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 142)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(76, 13)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "React to casts"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 120)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(66, 13)
        Me.Label64.TabIndex = 5
        Me.Label64.Text = "Use Debuffs"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 96)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(79, 13)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "Use pushback:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 73)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(36, 13)
        Me.Label66.TabIndex = 3
        Me.Label66.Text = "Kiting:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 51)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(87, 13)
        Me.Label67.TabIndex = 2
        Me.Label67.Text = "Use attack skills:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 23)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(78, 13)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "Basic Behavior"
        '
        'H_TactBasic
        '
        Me.H_TactBasic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.H_TactBasic.FormattingEnabled = True
        Me.H_TactBasic.Items.AddRange(New Object() {"Ignore", "React (low)", "React (medium)", "React (high)", "Attack (low)", "Attack (medium)", "Attack (high)", "React self only", "Tank"})
        Me.H_TactBasic.Location = New System.Drawing.Point(100, 20)
        Me.H_TactBasic.Name = "H_TactBasic"
        Me.H_TactBasic.Size = New System.Drawing.Size(100, 21)
        Me.H_TactBasic.TabIndex = 0
        '
        'H_TactList
        '
        Me.H_TactList.FormattingEnabled = True
        Me.H_TactList.Location = New System.Drawing.Point(7, 6)
        Me.H_TactList.Name = "H_TactList"
        Me.H_TactList.Size = New System.Drawing.Size(244, 329)
        Me.H_TactList.TabIndex = 27
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(595, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(65, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Delete"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(595, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(65, 23)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Save Tact"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(464, 15)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(59, 13)
        Me.Label44.TabIndex = 17
        Me.Label44.Text = "Monster ID"
        '
        'H_MID
        '
        Me.H_MID.Location = New System.Drawing.Point(529, 13)
        Me.H_MID.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.H_MID.Name = "H_MID"
        Me.H_MID.Size = New System.Drawing.Size(60, 20)
        Me.H_MID.TabIndex = 16
        Me.H_MID.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(270, 15)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(76, 13)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "Monster Name"
        '
        'H_MobName
        '
        Me.H_MobName.Location = New System.Drawing.Point(358, 12)
        Me.H_MobName.Name = "H_MobName"
        Me.H_MobName.Size = New System.Drawing.Size(100, 20)
        Me.H_MobName.TabIndex = 13
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SplitContainer1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(671, 345)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Merc Tactics"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.M_TactList)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label61)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label36)
        Me.SplitContainer1.Panel2.Controls.Add(Me.M_MID)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label35)
        Me.SplitContainer1.Panel2.Controls.Add(Me.M_MobName)
        Me.SplitContainer1.Size = New System.Drawing.Size(665, 339)
        Me.SplitContainer1.SplitterDistance = 243
        Me.SplitContainer1.TabIndex = 0
        '
        'M_TactList
        '
        Me.M_TactList.FormattingEnabled = True
        Me.M_TactList.Location = New System.Drawing.Point(4, 3)
        Me.M_TactList.Name = "M_TactList"
        Me.M_TactList.Size = New System.Drawing.Size(236, 329)
        Me.M_TactList.TabIndex = 0
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(13, 58)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(412, 13)
        Me.Label61.TabIndex = 31
        Me.Label61.Text = "WARNING: In order for non-default tactic to work, you MUST have a valid MobID fil" & _
            "e!"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.M_TactSize)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.M_TactRescue)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.M_Debuff_Type)
        Me.GroupBox9.Controls.Add(Me.M_skillcount)
        Me.GroupBox9.Controls.Add(Me.M_TactKite)
        Me.GroupBox9.Controls.Add(Me.M_TactPush)
        Me.GroupBox9.Controls.Add(Me.M_TactCast)
        Me.GroupBox9.Controls.Add(Me.M_TactDebuff)
        Me.GroupBox9.Controls.Add(Me.M_TactSkill)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.M_TactBasic)
        Me.GroupBox9.Location = New System.Drawing.Point(16, 80)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(387, 252)
        Me.GroupBox9.TabIndex = 30
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Overal tactics"
        '
        'M_TactSize
        '
        Me.M_TactSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactSize.FormattingEnabled = True
        Me.M_TactSize.Items.AddRange(New Object() {"Undefined", "Small", "Medium", "Large"})
        Me.M_TactSize.Location = New System.Drawing.Point(100, 162)
        Me.M_TactSize.Name = "M_TactSize"
        Me.M_TactSize.Size = New System.Drawing.Size(100, 21)
        Me.M_TactSize.TabIndex = 17
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 165)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 13)
        Me.Label60.TabIndex = 16
        Me.Label60.Text = "Size:"
        '
        'M_TactRescue
        '
        Me.M_TactRescue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactRescue.FormattingEnabled = True
        Me.M_TactRescue.Items.AddRange(New Object() {"Never", "Rescue All", "Rescue Retainer"})
        Me.M_TactRescue.Location = New System.Drawing.Point(100, 186)
        Me.M_TactRescue.Name = "M_TactRescue"
        Me.M_TactRescue.Size = New System.Drawing.Size(100, 21)
        Me.M_TactRescue.TabIndex = 15
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 189)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(47, 13)
        Me.Label59.TabIndex = 14
        Me.Label59.Text = "Rescue:"
        '
        'M_Debuff_Type
        '
        Me.M_Debuff_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_Debuff_Type.FormattingEnabled = True
        Me.M_Debuff_Type.Items.AddRange(New Object() {"Any", "Crash", "Provoke", "Sandman", "Freeze Trap", "Decrease Agi", "Lex Divina"})
        Me.M_Debuff_Type.Location = New System.Drawing.Point(206, 117)
        Me.M_Debuff_Type.Name = "M_Debuff_Type"
        Me.M_Debuff_Type.Size = New System.Drawing.Size(75, 21)
        Me.M_Debuff_Type.TabIndex = 13
        '
        'M_skillcount
        '
        Me.M_skillcount.Location = New System.Drawing.Point(206, 49)
        Me.M_skillcount.Name = "M_skillcount"
        Me.M_skillcount.Size = New System.Drawing.Size(75, 20)
        Me.M_skillcount.TabIndex = 12
        '
        'M_TactKite
        '
        Me.M_TactKite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactKite.FormattingEnabled = True
        Me.M_TactKite.Items.AddRange(New Object() {"Never", "React", "Always"})
        Me.M_TactKite.Location = New System.Drawing.Point(100, 70)
        Me.M_TactKite.Name = "M_TactKite"
        Me.M_TactKite.Size = New System.Drawing.Size(100, 21)
        Me.M_TactKite.TabIndex = 11
        '
        'M_TactPush
        '
        Me.M_TactPush.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactPush.FormattingEnabled = True
        Me.M_TactPush.Items.AddRange(New Object() {"Never", "Off self", "Off self+friend"})
        Me.M_TactPush.Location = New System.Drawing.Point(100, 93)
        Me.M_TactPush.Name = "M_TactPush"
        Me.M_TactPush.Size = New System.Drawing.Size(100, 21)
        Me.M_TactPush.TabIndex = 10
        '
        'M_TactCast
        '
        Me.M_TactCast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactCast.FormattingEnabled = True
        Me.M_TactCast.Items.AddRange(New Object() {"Yes (react)", "No (passive)"})
        Me.M_TactCast.Location = New System.Drawing.Point(100, 140)
        Me.M_TactCast.Name = "M_TactCast"
        Me.M_TactCast.Size = New System.Drawing.Size(100, 21)
        Me.M_TactCast.TabIndex = 9
        '
        'M_TactDebuff
        '
        Me.M_TactDebuff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactDebuff.FormattingEnabled = True
        Me.M_TactDebuff.Items.AddRange(New Object() {"Never", "While Attacking"})
        Me.M_TactDebuff.Location = New System.Drawing.Point(100, 117)
        Me.M_TactDebuff.Name = "M_TactDebuff"
        Me.M_TactDebuff.Size = New System.Drawing.Size(100, 21)
        Me.M_TactDebuff.TabIndex = 8
        '
        'M_TactSkill
        '
        Me.M_TactSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactSkill.FormattingEnabled = True
        Me.M_TactSkill.Items.AddRange(New Object() {"Default (config)", "Always", "Never", "This many times"})
        Me.M_TactSkill.Location = New System.Drawing.Point(100, 48)
        Me.M_TactSkill.Name = "M_TactSkill"
        Me.M_TactSkill.Size = New System.Drawing.Size(100, 21)
        Me.M_TactSkill.TabIndex = 7
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 142)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(76, 13)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "React to casts"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 120)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 13)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Use Debuffs"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 96)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 13)
        Me.Label55.TabIndex = 4
        Me.Label55.Text = "Use pushback:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 73)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(36, 13)
        Me.Label56.TabIndex = 3
        Me.Label56.Text = "Kiting:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 51)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(87, 13)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "Use attack skills:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 13)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "Basic Behavior"
        '
        'M_TactBasic
        '
        Me.M_TactBasic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_TactBasic.FormattingEnabled = True
        Me.M_TactBasic.Items.AddRange(New Object() {"Ignore", "React (low)", "React (medium)", "React (high)", "Attack (low)", "Attack (medium)", "Attack (high)", "React self only", "Tank"})
        Me.M_TactBasic.Location = New System.Drawing.Point(100, 20)
        Me.M_TactBasic.Name = "M_TactBasic"
        Me.M_TactBasic.Size = New System.Drawing.Size(100, 21)
        Me.M_TactBasic.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(338, 32)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(65, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Delete"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(338, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(65, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Save Tact"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(207, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(59, 13)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "Monster ID"
        '
        'M_MID
        '
        Me.M_MID.Location = New System.Drawing.Point(272, 13)
        Me.M_MID.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.M_MID.Name = "M_MID"
        Me.M_MID.Size = New System.Drawing.Size(60, 20)
        Me.M_MID.TabIndex = 2
        Me.M_MID.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(13, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(76, 13)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Monster Name"
        '
        'M_MobName
        '
        Me.M_MobName.Location = New System.Drawing.Point(101, 12)
        Me.M_MobName.Name = "M_MobName"
        Me.M_MobName.Size = New System.Drawing.Size(100, 20)
        Me.M_MobName.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox25)
        Me.TabPage3.Controls.Add(Me.M_PVPMobName)
        Me.TabPage3.Controls.Add(Me.M_PVPTactList)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.GroupBox27)
        Me.TabPage3.Controls.Add(Me.GroupBox28)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(671, 345)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "PVP Options"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.M_PVPDebuff_Type)
        Me.GroupBox25.Controls.Add(Me.M_PVPskillcount)
        Me.GroupBox25.Controls.Add(Me.M_PVP_TactKite)
        Me.GroupBox25.Controls.Add(Me.M_PVP_TactPush)
        Me.GroupBox25.Controls.Add(Me.M_PVP_TactRescue)
        Me.GroupBox25.Controls.Add(Me.M_PVPTactDebuff)
        Me.GroupBox25.Controls.Add(Me.M_PVP_TactSkill)
        Me.GroupBox25.Controls.Add(Me.Label53)
        Me.GroupBox25.Controls.Add(Me.Label52)
        Me.GroupBox25.Controls.Add(Me.Label51)
        Me.GroupBox25.Controls.Add(Me.Label50)
        Me.GroupBox25.Controls.Add(Me.Label48)
        Me.GroupBox25.Controls.Add(Me.Label47)
        Me.GroupBox25.Controls.Add(Me.M_PVP_TactBasic)
        Me.GroupBox25.Location = New System.Drawing.Point(251, 64)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(294, 271)
        Me.GroupBox25.TabIndex = 29
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Overal tactics"
        '
        'M_PVPDebuff_Type
        '
        Me.M_PVPDebuff_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_PVPDebuff_Type.FormattingEnabled = True
        Me.M_PVPDebuff_Type.Items.AddRange(New Object() {"Any", "Crash", "Provoke", "Sandman", "Freeze Trap", "Decrease Agi", "Lex Divina"})
        Me.M_PVPDebuff_Type.Location = New System.Drawing.Point(206, 117)
        Me.M_PVPDebuff_Type.Name = "M_PVPDebuff_Type"
        Me.M_PVPDebuff_Type.Size = New System.Drawing.Size(75, 21)
        Me.M_PVPDebuff_Type.TabIndex = 13
        '
        'M_PVPskillcount
        '
        Me.M_PVPskillcount.Location = New System.Drawing.Point(206, 49)
        Me.M_PVPskillcount.Name = "M_PVPskillcount"
        Me.M_PVPskillcount.Size = New System.Drawing.Size(75, 20)
        Me.M_PVPskillcount.TabIndex = 12
        '
        'M_PVP_TactKite
        '
        Me.M_PVP_TactKite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_PVP_TactKite.FormattingEnabled = True
        Me.M_PVP_TactKite.Items.AddRange(New Object() {"Never", "React", "Always"})
        Me.M_PVP_TactKite.Location = New System.Drawing.Point(100, 70)
        Me.M_PVP_TactKite.Name = "M_PVP_TactKite"
        Me.M_PVP_TactKite.Size = New System.Drawing.Size(100, 21)
        Me.M_PVP_TactKite.TabIndex = 11
        '
        'M_PVP_TactPush
        '
        Me.M_PVP_TactPush.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_PVP_TactPush.FormattingEnabled = True
        Me.M_PVP_TactPush.Items.AddRange(New Object() {"Never", "Off self", "Off self+friend"})
        Me.M_PVP_TactPush.Location = New System.Drawing.Point(100, 93)
        Me.M_PVP_TactPush.Name = "M_PVP_TactPush"
        Me.M_PVP_TactPush.Size = New System.Drawing.Size(100, 21)
        Me.M_PVP_TactPush.TabIndex = 10
        '
        'M_PVP_TactRescue
        '
        Me.M_PVP_TactRescue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_PVP_TactRescue.FormattingEnabled = True
        Me.M_PVP_TactRescue.Items.AddRange(New Object() {"Never", "Rescue All", "Rescue Retainer"})
        Me.M_PVP_TactRescue.Location = New System.Drawing.Point(100, 140)
        Me.M_PVP_TactRescue.Name = "M_PVP_TactRescue"
        Me.M_PVP_TactRescue.Size = New System.Drawing.Size(100, 21)
        Me.M_PVP_TactRescue.TabIndex = 9
        '
        'M_PVPTactDebuff
        '
        Me.M_PVPTactDebuff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_PVPTactDebuff.FormattingEnabled = True
        Me.M_PVPTactDebuff.Items.AddRange(New Object() {"Never", "While Attacking"})
        Me.M_PVPTactDebuff.Location = New System.Drawing.Point(100, 117)
        Me.M_PVPTactDebuff.Name = "M_PVPTactDebuff"
        Me.M_PVPTactDebuff.Size = New System.Drawing.Size(100, 21)
        Me.M_PVPTactDebuff.TabIndex = 8
        '
        'M_PVP_TactSkill
        '
        Me.M_PVP_TactSkill.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_PVP_TactSkill.FormattingEnabled = True
        Me.M_PVP_TactSkill.Items.AddRange(New Object() {"Default (config)", "Always", "Never", "This many times"})
        Me.M_PVP_TactSkill.Location = New System.Drawing.Point(100, 48)
        Me.M_PVP_TactSkill.Name = "M_PVP_TactSkill"
        Me.M_PVP_TactSkill.Size = New System.Drawing.Size(100, 21)
        Me.M_PVP_TactSkill.TabIndex = 7
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 142)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(47, 13)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Rescue:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 120)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(66, 13)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "Use Debuffs"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 96)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(79, 13)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "Use pushback:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 73)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(36, 13)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Kiting:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 51)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(87, 13)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "Use attack skills:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 23)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(78, 13)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Basic Behavior"
        '
        'M_PVP_TactBasic
        '
        Me.M_PVP_TactBasic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_PVP_TactBasic.FormattingEnabled = True
        Me.M_PVP_TactBasic.Items.AddRange(New Object() {"Ignore", "React (low)", "React (medium)", "React (high)", "Attack (low)", "Attack (medium)", "Attack (high)", "React self only", "Tank"})
        Me.M_PVP_TactBasic.Location = New System.Drawing.Point(100, 20)
        Me.M_PVP_TactBasic.Name = "M_PVP_TactBasic"
        Me.M_PVP_TactBasic.Size = New System.Drawing.Size(100, 21)
        Me.M_PVP_TactBasic.TabIndex = 0
        '
        'M_PVPMobName
        '
        Me.M_PVPMobName.Location = New System.Drawing.Point(394, 18)
        Me.M_PVPMobName.Name = "M_PVPMobName"
        Me.M_PVPMobName.Size = New System.Drawing.Size(100, 20)
        Me.M_PVPMobName.TabIndex = 28
        '
        'M_PVPTactList
        '
        Me.M_PVPTactList.FormattingEnabled = True
        Me.M_PVPTactList.Location = New System.Drawing.Point(6, 6)
        Me.M_PVPTactList.Name = "M_PVPTactList"
        Me.M_PVPTactList.Size = New System.Drawing.Size(236, 329)
        Me.M_PVPTactList.TabIndex = 27
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(596, 35)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(65, 23)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Delete"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.M_PVPCastPassive)
        Me.GroupBox27.Controls.Add(Me.M_PVPCastReact)
        Me.GroupBox27.Location = New System.Drawing.Point(551, 185)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(110, 67)
        Me.GroupBox27.TabIndex = 24
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "When casted on"
        '
        'M_PVPCastPassive
        '
        Me.M_PVPCastPassive.AutoSize = True
        Me.M_PVPCastPassive.Location = New System.Drawing.Point(7, 43)
        Me.M_PVPCastPassive.Name = "M_PVPCastPassive"
        Me.M_PVPCastPassive.Size = New System.Drawing.Size(82, 17)
        Me.M_PVPCastPassive.TabIndex = 2
        Me.M_PVPCastPassive.TabStop = True
        Me.M_PVPCastPassive.Text = "Don't React"
        Me.M_PVPCastPassive.UseVisualStyleBackColor = True
        '
        'M_PVPCastReact
        '
        Me.M_PVPCastReact.AutoSize = True
        Me.M_PVPCastReact.Location = New System.Drawing.Point(6, 19)
        Me.M_PVPCastReact.Name = "M_PVPCastReact"
        Me.M_PVPCastReact.Size = New System.Drawing.Size(54, 17)
        Me.M_PVPCastReact.TabIndex = 0
        Me.M_PVPCastReact.TabStop = True
        Me.M_PVPCastReact.Text = "React"
        Me.M_PVPCastReact.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.M_PVPSizeLarge)
        Me.GroupBox28.Controls.Add(Me.M_PVPSizeSmall)
        Me.GroupBox28.Controls.Add(Me.M_PVPSizeMed)
        Me.GroupBox28.Controls.Add(Me.M_PVPSizeUndef)
        Me.GroupBox28.Location = New System.Drawing.Point(551, 64)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(110, 115)
        Me.GroupBox28.TabIndex = 23
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Size"
        '
        'M_PVPSizeLarge
        '
        Me.M_PVPSizeLarge.AutoSize = True
        Me.M_PVPSizeLarge.Enabled = False
        Me.M_PVPSizeLarge.Location = New System.Drawing.Point(6, 89)
        Me.M_PVPSizeLarge.Name = "M_PVPSizeLarge"
        Me.M_PVPSizeLarge.Size = New System.Drawing.Size(52, 17)
        Me.M_PVPSizeLarge.TabIndex = 3
        Me.M_PVPSizeLarge.TabStop = True
        Me.M_PVPSizeLarge.Text = "Large"
        Me.M_PVPSizeLarge.UseVisualStyleBackColor = True
        '
        'M_PVPSizeSmall
        '
        Me.M_PVPSizeSmall.AutoSize = True
        Me.M_PVPSizeSmall.Location = New System.Drawing.Point(7, 43)
        Me.M_PVPSizeSmall.Name = "M_PVPSizeSmall"
        Me.M_PVPSizeSmall.Size = New System.Drawing.Size(50, 17)
        Me.M_PVPSizeSmall.TabIndex = 2
        Me.M_PVPSizeSmall.TabStop = True
        Me.M_PVPSizeSmall.Text = "Small"
        Me.M_PVPSizeSmall.UseVisualStyleBackColor = True
        '
        'M_PVPSizeMed
        '
        Me.M_PVPSizeMed.AutoSize = True
        Me.M_PVPSizeMed.Location = New System.Drawing.Point(7, 66)
        Me.M_PVPSizeMed.Name = "M_PVPSizeMed"
        Me.M_PVPSizeMed.Size = New System.Drawing.Size(62, 17)
        Me.M_PVPSizeMed.TabIndex = 1
        Me.M_PVPSizeMed.TabStop = True
        Me.M_PVPSizeMed.Text = "Medium"
        Me.M_PVPSizeMed.UseVisualStyleBackColor = True
        '
        'M_PVPSizeUndef
        '
        Me.M_PVPSizeUndef.AutoSize = True
        Me.M_PVPSizeUndef.Location = New System.Drawing.Point(7, 20)
        Me.M_PVPSizeUndef.Name = "M_PVPSizeUndef"
        Me.M_PVPSizeUndef.Size = New System.Drawing.Size(71, 17)
        Me.M_PVPSizeUndef.TabIndex = 0
        Me.M_PVPSizeUndef.TabStop = True
        Me.M_PVPSizeUndef.Text = "Unknown"
        Me.M_PVPSizeUndef.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(596, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(65, 23)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "Save Tact"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(271, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(122, 13)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "Player ID or Friend Class"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(381, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(462, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Quit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(538, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(130, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "TellevexAI Config Utility v1.25"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(93, 12)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown1.TabIndex = 6
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(6, 36)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton1.TabIndex = 5
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "When Attacking"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(6, 59)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "When Chasing"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(5, 12)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Never"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(67, 67)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 13)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "Times"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(8, 67)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(8, 49)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Always"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(8, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Never"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(28, 63)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown2.TabIndex = 0
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(7, 36)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(98, 17)
        Me.RadioButton7.TabIndex = 5
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Default (Config)"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Don't React"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "React"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(6, 89)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton10.TabIndex = 3
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Large"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton11.TabIndex = 2
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Small"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Medium"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Unknown"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Owner + Homun"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "Homun"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "Never"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton17.TabIndex = 2
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "Off Self"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton18.TabIndex = 1
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "Off Friends"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton19.TabIndex = 0
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "Never"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton20.TabIndex = 2
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "When Attacked"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton21.TabIndex = 1
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Always"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Never"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(7, 152)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton23.TabIndex = 5
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "React (self only)"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(7, 134)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton24.TabIndex = 6
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "Attack (High)"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(7, 115)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton25.TabIndex = 7
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "Attack (Med)"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(7, 168)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton26.TabIndex = 2
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "Tank"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(7, 39)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton27.TabIndex = 5
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "React (Low)"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(7, 57)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton28.TabIndex = 4
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "React (Med)"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(7, 76)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton29.TabIndex = 3
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "React (High)"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(7, 94)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton30.TabIndex = 1
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "Attack (Low)"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(7, 19)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "Ignore"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Enabled = False
        Me.NumericUpDown3.Location = New System.Drawing.Point(93, 12)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown3.TabIndex = 6
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Enabled = False
        Me.RadioButton34.Location = New System.Drawing.Point(6, 36)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton34.TabIndex = 5
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "When Attacking"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Enabled = False
        Me.RadioButton35.Location = New System.Drawing.Point(6, 59)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton35.TabIndex = 4
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "When Chasing"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(5, 12)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton36.TabIndex = 3
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "Never"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(67, 67)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(35, 13)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Times"
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(8, 67)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton37.TabIndex = 3
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(8, 49)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton38.TabIndex = 2
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "Always"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(8, 19)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton39.TabIndex = 1
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "Never"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(28, 63)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDown4.TabIndex = 0
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(7, 36)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(98, 17)
        Me.RadioButton40.TabIndex = 5
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "Default (Config)"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton41.TabIndex = 2
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "Don't React"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton42.TabIndex = 0
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "React"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(6, 89)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton43.TabIndex = 3
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "Large"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton44.TabIndex = 2
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "Small"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton45.TabIndex = 1
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "Medium"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton46.TabIndex = 0
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = "Unknown"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton47.TabIndex = 2
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "Owner + Homun"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton48.TabIndex = 1
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.Text = "Homun"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton49.TabIndex = 0
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "Never"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton50.TabIndex = 2
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "Off Self"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton51.TabIndex = 1
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "Off Friends"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton52.TabIndex = 0
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "Never"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(7, 43)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton53.TabIndex = 2
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "When Attacked"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(7, 66)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(58, 17)
        Me.RadioButton54.TabIndex = 1
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "Always"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(54, 17)
        Me.RadioButton55.TabIndex = 0
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = "Never"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(7, 152)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton56.TabIndex = 5
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.Text = "React (self only)"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(7, 134)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton57.TabIndex = 6
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.Text = "Attack (High)"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(7, 115)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton58.TabIndex = 7
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.Text = "Attack (Med)"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(7, 168)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton59.TabIndex = 2
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "Tank"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(7, 39)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton60.TabIndex = 5
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.Text = "React (Low)"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(7, 57)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton61.TabIndex = 4
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "React (Med)"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(7, 76)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton62.TabIndex = 3
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.Text = "React (High)"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(7, 94)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton63.TabIndex = 1
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.Text = "Attack (Low)"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(7, 19)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton64.TabIndex = 0
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.Text = "Ignore"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 395)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.Text = "Tellevex AI Config"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.H_RestXOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_RestYOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_ChaseGiveUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_SpawnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_FollowStayBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_MoveBounds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.H_KiteParanoidStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_KiteParanoidThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_KiteStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_KiteThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_KiteBounds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.H_AutoSkillLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_AutoSkillDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_UseAutoSkill_MinSP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.H_AggroDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_AggroSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_AggroHP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.M_RestXOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_RestYOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_ChaseGiveUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_SpawnDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_FollowStayBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_MoveBounds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.M_KiteParanoidStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_KiteParanoidThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_KiteStep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_KiteThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_KiteBounds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.M_AutoSkillLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_UsePierceSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_AutoSkillDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_UseAutoSkill_MinSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_AutoPushbackThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_AutoMobCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.M_AggroDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_AggroSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_AggroHP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.H_Skillcount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.H_MID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.M_skillcount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_MID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.M_PVPskillcount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
