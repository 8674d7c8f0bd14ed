Partial Public Class WscTrainer

    Inherits System.Windows.Forms.Form
#Region " Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.menu_Open = New System.Windows.Forms.MenuItem
        Me.menu_Save = New System.Windows.Forms.MenuItem
        Me.menu_Updata = New System.Windows.Forms.MenuItem
        Me.menu_Unlock = New System.Windows.Forms.MenuItem
        Me.menu_Weapon = New System.Windows.Forms.MenuItem
        Me.menu_Engine = New System.Windows.Forms.MenuItem
        Me.menu_BBridge = New System.Windows.Forms.MenuItem
        Me.menu_ShipBoard = New System.Windows.Forms.MenuItem
        Me.menu_AssistSet = New System.Windows.Forms.MenuItem
        Me.menu_Exit = New System.Windows.Forms.MenuItem
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.tab_PlayerInfo = New System.Windows.Forms.TabPage
        Me.btn_PassAllGate = New System.Windows.Forms.Button
        Me.lstv_GateState = New System.Windows.Forms.ListView
        Me.col_PassGateID = New System.Windows.Forms.ColumnHeader
        Me.col_PassGateName = New System.Windows.Forms.ColumnHeader
        Me.col_UnPass = New System.Windows.Forms.ColumnHeader
        Me.col_Pass = New System.Windows.Forms.ColumnHeader
        Me.GroupBox_P2 = New System.Windows.Forms.GroupBox
        Me.num_BattleNumber = New System.Windows.Forms.NumericUpDown
        Me.lbl_BattleNumber = New System.Windows.Forms.Label
        Me.gbox_PlayerState4 = New System.Windows.Forms.GroupBox
        Me.num_V3 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V3 = New System.Windows.Forms.Label
        Me.num_V2 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V2 = New System.Windows.Forms.Label
        Me.num_V1 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V1 = New System.Windows.Forms.Label
        Me.num_V6 = New System.Windows.Forms.NumericUpDown
        Me.num_V4 = New System.Windows.Forms.NumericUpDown
        Me.num_V5 = New System.Windows.Forms.NumericUpDown
        Me.num_V11 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V11 = New System.Windows.Forms.Label
        Me.num_V10 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V10 = New System.Windows.Forms.Label
        Me.num_V9 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V9 = New System.Windows.Forms.Label
        Me.num_V8 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V8 = New System.Windows.Forms.Label
        Me.num_V7 = New System.Windows.Forms.NumericUpDown
        Me.lbl_V7 = New System.Windows.Forms.Label
        Me.lbl_V6 = New System.Windows.Forms.Label
        Me.lbl_V5 = New System.Windows.Forms.Label
        Me.lbl_V4 = New System.Windows.Forms.Label
        Me.lbl_GateStates = New System.Windows.Forms.Label
        Me.gb_BasicState = New System.Windows.Forms.GroupBox
        Me.chk_TechAll = New System.Windows.Forms.CheckBox
        Me.cmb_CurrentlyGate = New System.Windows.Forms.ComboBox
        Me.cmb_CurrentlyGateW2 = New System.Windows.Forms.ComboBox
        Me.cmb_CurrentlyGateW3 = New System.Windows.Forms.ComboBox
        Me.num_Budget = New System.Windows.Forms.NumericUpDown
        Me.num_Exploit = New System.Windows.Forms.NumericUpDown
        Me.lbl_Budget = New System.Windows.Forms.Label
        Me.lbl_Exploit = New System.Windows.Forms.Label
        Me.cmb_Polity = New System.Windows.Forms.ComboBox
        Me.lbl_Polity = New System.Windows.Forms.Label
        Me.cmb_Nationality = New System.Windows.Forms.ComboBox
        Me.lbl_Nationality = New System.Windows.Forms.Label
        Me.cmb_Difficulty = New System.Windows.Forms.ComboBox
        Me.lbl_Difficulty = New System.Windows.Forms.Label
        Me.num_FormationValue = New System.Windows.Forms.NumericUpDown
        Me.lbl_FormationValue = New System.Windows.Forms.Label
        Me.lbl_CurrentlyGate = New System.Windows.Forms.Label
        Me.num_TechnicState3 = New System.Windows.Forms.NumericUpDown
        Me.num_TechnicState1 = New System.Windows.Forms.NumericUpDown
        Me.num_TechnicState2 = New System.Windows.Forms.NumericUpDown
        Me.num_TechnicState4 = New System.Windows.Forms.NumericUpDown
        Me.num_TechnicState5 = New System.Windows.Forms.NumericUpDown
        Me.lbl_TechnicState4 = New System.Windows.Forms.Label
        Me.lbl_TechnicState3 = New System.Windows.Forms.Label
        Me.lbl_TechnicState1 = New System.Windows.Forms.Label
        Me.lbl_TechnicState2 = New System.Windows.Forms.Label
        Me.lbl_TechnicState5 = New System.Windows.Forms.Label
        Me.cmb_MilitaryRank = New System.Windows.Forms.ComboBox
        Me.lbl_MilitaryRank = New System.Windows.Forms.Label
        Me.lbl_TipA01 = New System.Windows.Forms.Label
        Me.tab_PrimaryShip = New System.Windows.Forms.TabPage
        Me.GroupBox_O3 = New System.Windows.Forms.GroupBox
        Me.cmb_WeaponClass = New System.Windows.Forms.ComboBox
        Me.num_WeaponAmmo = New System.Windows.Forms.NumericUpDown
        Me.num_WeaponShoot = New System.Windows.Forms.NumericUpDown
        Me.btn_WeaponSave = New System.Windows.Forms.Button
        Me.lbl_WeaponAmmo = New System.Windows.Forms.Label
        Me.lbl_WeaponShoot = New System.Windows.Forms.Label
        Me.lbl_WeaponClass = New System.Windows.Forms.Label
        Me.cmb_WeaponID = New System.Windows.Forms.ComboBox
        Me.lbl_WeaponNum = New System.Windows.Forms.Label
        Me.cmb_WeaponClassW3 = New System.Windows.Forms.ComboBox
        Me.cmb_WeaponClassW2 = New System.Windows.Forms.ComboBox
        Me.GroupBox_O4 = New System.Windows.Forms.GroupBox
        Me.chk_AssistSetAll = New System.Windows.Forms.CheckBox
        Me.chk_AssistSet4 = New System.Windows.Forms.CheckBox
        Me.chk_AssistSet3 = New System.Windows.Forms.CheckBox
        Me.chk_AssistSet2 = New System.Windows.Forms.CheckBox
        Me.chk_AssistSet1 = New System.Windows.Forms.CheckBox
        Me.num_AssistSetAll = New System.Windows.Forms.NumericUpDown
        Me.num_AssistSet = New System.Windows.Forms.NumericUpDown
        Me.lbl_AssistSet = New System.Windows.Forms.Label
        Me.btn_AssistSetSave = New System.Windows.Forms.Button
        Me.chklst_AssistUser = New System.Windows.Forms.CheckedListBox
        Me.lbl_AssistSetAll = New System.Windows.Forms.Label
        Me.GroupBox_O1 = New System.Windows.Forms.GroupBox
        Me.cmb_ShipLevel = New System.Windows.Forms.ComboBox
        Me.cmb_ShipClass = New System.Windows.Forms.ComboBox
        Me.cmb_ShipNationality = New System.Windows.Forms.ComboBox
        Me.cmb_PShipID = New System.Windows.Forms.ComboBox
        Me.lbl_ShipLevel = New System.Windows.Forms.Label
        Me.cmb_PShipIDW2 = New System.Windows.Forms.ComboBox
        Me.lbl_ShipClass = New System.Windows.Forms.Label
        Me.cmb_PShipIDW3 = New System.Windows.Forms.ComboBox
        Me.lbl_PrimaryShipNum = New System.Windows.Forms.Label
        Me.lbl_ShipNationality = New System.Windows.Forms.Label
        Me.GroupBox_O2 = New System.Windows.Forms.GroupBox
        Me.num_PWDShipSpeed = New System.Windows.Forms.NumericUpDown
        Me.lbl_PWDShipSpeed = New System.Windows.Forms.Label
        Me.num_PWDSailTime = New System.Windows.Forms.NumericUpDown
        Me.lbl_PWDSailTime = New System.Windows.Forms.Label
        Me.num_PSWaterDown = New System.Windows.Forms.NumericUpDown
        Me.lbl_WaterDown = New System.Windows.Forms.Label
        Me.num_PSWaterUp = New System.Windows.Forms.NumericUpDown
        Me.lbl_WaterUp = New System.Windows.Forms.Label
        Me.num_PSLead = New System.Windows.Forms.NumericUpDown
        Me.lbl_Lead = New System.Windows.Forms.Label
        Me.num_SideRecovery = New System.Windows.Forms.NumericUpDown
        Me.num_TakeOffTime = New System.Windows.Forms.NumericUpDown
        Me.num_ShipDock = New System.Windows.Forms.NumericUpDown
        Me.num_PWUShipSpeed = New System.Windows.Forms.NumericUpDown
        Me.num_DeckRecovery = New System.Windows.Forms.NumericUpDown
        Me.lbl_PSWeight = New System.Windows.Forms.Label
        Me.lbl_PSTWeight = New System.Windows.Forms.Label
        Me.lbl_ShipDock = New System.Windows.Forms.Label
        Me.lbl_TakeOffTime = New System.Windows.Forms.Label
        Me.lbl_DeckRecovery = New System.Windows.Forms.Label
        Me.lbl_PWUShipSpeed = New System.Windows.Forms.Label
        Me.lbl_SideRecovery = New System.Windows.Forms.Label
        Me.num_PWUSailTime = New System.Windows.Forms.NumericUpDown
        Me.num_ShipEndure = New System.Windows.Forms.NumericUpDown
        Me.lbl_PSEngine = New System.Windows.Forms.Label
        Me.lbl_ShipEndure = New System.Windows.Forms.Label
        Me.lbl_PWUSailTime = New System.Windows.Forms.Label
        Me.tab_SecondaryShip = New System.Windows.Forms.TabPage
        Me.lst_List = New System.Windows.Forms.ListBox
        Me.lst_ListW2 = New System.Windows.Forms.ListBox
        Me.lbl_Tip5 = New System.Windows.Forms.Label
        Me.lbl_List = New System.Windows.Forms.Label
        Me.lbl_User = New System.Windows.Forms.Label
        Me.btn_Clear = New System.Windows.Forms.Button
        Me.btn_Remove = New System.Windows.Forms.Button
        Me.btn_Add = New System.Windows.Forms.Button
        Me.lst_User = New System.Windows.Forms.ListBox
        Me.lst_ListW3 = New System.Windows.Forms.ListBox
        Me.tab_ForceFormation_2 = New System.Windows.Forms.TabPage
        Me.txt_AirForceNumber = New System.Windows.Forms.TextBox
        Me.btn_AirForceLoad = New System.Windows.Forms.Button
        Me.cmb_AirForceForShip = New System.Windows.Forms.ComboBox
        Me.lbl_AirForceState_1 = New System.Windows.Forms.Label
        Me.lbl_AirForceState_0 = New System.Windows.Forms.Label
        Me.lbl_AirForceForShip = New System.Windows.Forms.Label
        Me.lst_AirForceLoaded = New System.Windows.Forms.ListBox
        Me.lst_AirForce = New System.Windows.Forms.ListBox
        Me.lst_AirForceNumber = New System.Windows.Forms.ListBox
        Me.lbl_Tip_Air0 = New System.Windows.Forms.Label
        Me.tab_ForceFormation = New System.Windows.Forms.TabPage
        Me.num_ForceLevel = New System.Windows.Forms.NumericUpDown
        Me.lbl_TipD01 = New System.Windows.Forms.Label
        Me.lbl_TipD02 = New System.Windows.Forms.Label
        Me.btn_ShipForceSave = New System.Windows.Forms.Button
        Me.cmb_ShipForceLoad = New System.Windows.Forms.ComboBox
        Me.lbl_ShipForceLoad = New System.Windows.Forms.Label
        Me.lbl_ShipLoad = New System.Windows.Forms.Label
        Me.lbl_ForceList = New System.Windows.Forms.Label
        Me.vlst_ForceLoad = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.lbl_AirForceLevel = New System.Windows.Forms.Label
        Me.vlst_ForceList = New System.Windows.Forms.ListView
        Me.col_Top = New System.Windows.Forms.ColumnHeader
        Me.col_AirForceID = New System.Windows.Forms.ColumnHeader
        Me.col_AirForceName = New System.Windows.Forms.ColumnHeader
        Me.col_AirForceLevel = New System.Windows.Forms.ColumnHeader
        Me.tab_DIYPlane = New System.Windows.Forms.TabPage
        Me.vlst_DIYPlane = New System.Windows.Forms.ListView
        Me.col_PlaneID = New System.Windows.Forms.ColumnHeader
        Me.col_PlaneName = New System.Windows.Forms.ColumnHeader
        Me.col_PlaneClass = New System.Windows.Forms.ColumnHeader
        Me.GroupBox_DIYPlane = New System.Windows.Forms.GroupBox
        Me.cmb_DPEngine = New System.Windows.Forms.ComboBox
        Me.cmb_DPAssist3 = New System.Windows.Forms.ComboBox
        Me.lbl_DPEngine = New System.Windows.Forms.Label
        Me.cmb_DPRecovery = New System.Windows.Forms.ComboBox
        Me.num_DPPrice = New System.Windows.Forms.NumericUpDown
        Me.lbl_DPRecovery = New System.Windows.Forms.Label
        Me.num_DPVoyage = New System.Windows.Forms.NumericUpDown
        Me.lbl_DPAssist3 = New System.Windows.Forms.Label
        Me.cmb_DPAssist2 = New System.Windows.Forms.ComboBox
        Me.num_DPEndure = New System.Windows.Forms.NumericUpDown
        Me.lbl_DPAssist2 = New System.Windows.Forms.Label
        Me.cmb_DPAssist1 = New System.Windows.Forms.ComboBox
        Me.num_DPManeuver = New System.Windows.Forms.NumericUpDown
        Me.lbl_DPAssist1 = New System.Windows.Forms.Label
        Me.cmb_DPLoadWeapon = New System.Windows.Forms.ComboBox
        Me.num_DPWeight = New System.Windows.Forms.NumericUpDown
        Me.lbl_DPLoadWeapon = New System.Windows.Forms.Label
        Me.cmb_DPFixWeapon = New System.Windows.Forms.ComboBox
        Me.num_DPSpeed = New System.Windows.Forms.NumericUpDown
        Me.lbl_DPFixWeapon = New System.Windows.Forms.Label
        Me.num_DPWaterDown = New System.Windows.Forms.NumericUpDown
        Me.num_DPWaterUP = New System.Windows.Forms.NumericUpDown
        Me.lbl_DPWaterDown = New System.Windows.Forms.Label
        Me.lbl_DPPrice = New System.Windows.Forms.Label
        Me.lbl_DPVoyage = New System.Windows.Forms.Label
        Me.lbl_DPEndure = New System.Windows.Forms.Label
        Me.lbl_DPManeuver = New System.Windows.Forms.Label
        Me.lbl_DPWeight = New System.Windows.Forms.Label
        Me.lbl_DPSpeed = New System.Windows.Forms.Label
        Me.lbl_DPWaterUP = New System.Windows.Forms.Label
        Me.tab_WeaponList = New System.Windows.Forms.TabPage
        Me.lbl_TipF01 = New System.Windows.Forms.Label
        Me.GroupBox_WP3 = New System.Windows.Forms.GroupBox
        Me.chk_WPU = New System.Windows.Forms.CheckBox
        Me.chk_WPS = New System.Windows.Forms.CheckBox
        Me.chk_WPG = New System.Windows.Forms.CheckBox
        Me.chk_WPA = New System.Windows.Forms.CheckBox
        Me.GroupBox_WP2 = New System.Windows.Forms.GroupBox
        Me.num_WPTechnic1 = New System.Windows.Forms.NumericUpDown
        Me.num_WPTechnic2 = New System.Windows.Forms.NumericUpDown
        Me.num_WPTechnic3 = New System.Windows.Forms.NumericUpDown
        Me.num_WPTechnic4 = New System.Windows.Forms.NumericUpDown
        Me.num_WPTechnic5 = New System.Windows.Forms.NumericUpDown
        Me.lbl_WPTechnic1 = New System.Windows.Forms.Label
        Me.lbl_WPTechnic2 = New System.Windows.Forms.Label
        Me.lbl_WPTechnic3 = New System.Windows.Forms.Label
        Me.lbl_WPTechnic4 = New System.Windows.Forms.Label
        Me.lbl_WPTechnic5 = New System.Windows.Forms.Label
        Me.GroupBox_WP1 = New System.Windows.Forms.GroupBox
        Me.num_WPAttack = New System.Windows.Forms.NumericUpDown
        Me.lbl_WPAttack = New System.Windows.Forms.Label
        Me.num_WPAmmo = New System.Windows.Forms.NumericUpDown
        Me.lbl_WPAmmo = New System.Windows.Forms.Label
        Me.num_WPSpread = New System.Windows.Forms.NumericUpDown
        Me.num_WPLoad = New System.Windows.Forms.NumericUpDown
        Me.num_WPRange = New System.Windows.Forms.NumericUpDown
        Me.num_WPWeight = New System.Windows.Forms.NumericUpDown
        Me.num_WPPrice = New System.Windows.Forms.NumericUpDown
        Me.lbl_WPSpread = New System.Windows.Forms.Label
        Me.lbl_WPLoad = New System.Windows.Forms.Label
        Me.lbl_WPRange = New System.Windows.Forms.Label
        Me.lbl_WPWeight = New System.Windows.Forms.Label
        Me.lbl_WPPrice = New System.Windows.Forms.Label
        Me.lbl_WeaponList = New System.Windows.Forms.Label
        Me.lst_WeaponList = New System.Windows.Forms.ListBox
        Me.lst_WeaponListW2 = New System.Windows.Forms.ListBox
        Me.lst_WeaponListW3 = New System.Windows.Forms.ListBox
        Me.tab_EngineList = New System.Windows.Forms.TabPage
        Me.lbl_TipG01 = New System.Windows.Forms.Label
        Me.GroupBox_E3 = New System.Windows.Forms.GroupBox
        Me.num_ETechnic5 = New System.Windows.Forms.NumericUpDown
        Me.lbl_ETechnic5 = New System.Windows.Forms.Label
        Me.num_ETechnic4 = New System.Windows.Forms.NumericUpDown
        Me.num_ETechnic3 = New System.Windows.Forms.NumericUpDown
        Me.num_ETechnic2 = New System.Windows.Forms.NumericUpDown
        Me.num_ETechnic1 = New System.Windows.Forms.NumericUpDown
        Me.lbl_ETechnic4 = New System.Windows.Forms.Label
        Me.lbl_ETechnic3 = New System.Windows.Forms.Label
        Me.lbl_ETechnic2 = New System.Windows.Forms.Label
        Me.lbl_ETechnic1 = New System.Windows.Forms.Label
        Me.GroupBox_E2 = New System.Windows.Forms.GroupBox
        Me.num_ETurn = New System.Windows.Forms.NumericUpDown
        Me.num_EPower = New System.Windows.Forms.NumericUpDown
        Me.num_EWeight = New System.Windows.Forms.NumericUpDown
        Me.num_EPrice = New System.Windows.Forms.NumericUpDown
        Me.lbl_ETurn = New System.Windows.Forms.Label
        Me.lbl_EPower = New System.Windows.Forms.Label
        Me.lbl_EWeight = New System.Windows.Forms.Label
        Me.lbl_EPrice = New System.Windows.Forms.Label
        Me.GroupBox_E1 = New System.Windows.Forms.GroupBox
        Me.cmb_EngineLevel = New System.Windows.Forms.ComboBox
        Me.lbl_EngineLevel = New System.Windows.Forms.Label
        Me.cmb_EngineClass = New System.Windows.Forms.ComboBox
        Me.lbl_EngineClass = New System.Windows.Forms.Label
        Me.tab_BackBridgeList = New System.Windows.Forms.TabPage
        Me.lbl_TipH01 = New System.Windows.Forms.Label
        Me.GroupBox_G = New System.Windows.Forms.GroupBox
        Me.num_DG10 = New System.Windows.Forms.NumericUpDown
        Me.num_DG9 = New System.Windows.Forms.NumericUpDown
        Me.num_DG8 = New System.Windows.Forms.NumericUpDown
        Me.num_DG7 = New System.Windows.Forms.NumericUpDown
        Me.num_DG6 = New System.Windows.Forms.NumericUpDown
        Me.num_DG5 = New System.Windows.Forms.NumericUpDown
        Me.num_DG4 = New System.Windows.Forms.NumericUpDown
        Me.num_DG3 = New System.Windows.Forms.NumericUpDown
        Me.num_DG2 = New System.Windows.Forms.NumericUpDown
        Me.num_DG1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox_E = New System.Windows.Forms.GroupBox
        Me.num_DE10 = New System.Windows.Forms.NumericUpDown
        Me.num_DE9 = New System.Windows.Forms.NumericUpDown
        Me.num_DE8 = New System.Windows.Forms.NumericUpDown
        Me.num_DE7 = New System.Windows.Forms.NumericUpDown
        Me.num_DE6 = New System.Windows.Forms.NumericUpDown
        Me.num_DE5 = New System.Windows.Forms.NumericUpDown
        Me.num_DE4 = New System.Windows.Forms.NumericUpDown
        Me.num_DE3 = New System.Windows.Forms.NumericUpDown
        Me.num_DE2 = New System.Windows.Forms.NumericUpDown
        Me.num_DE1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox_A = New System.Windows.Forms.GroupBox
        Me.num_DA10 = New System.Windows.Forms.NumericUpDown
        Me.num_DA9 = New System.Windows.Forms.NumericUpDown
        Me.num_DA8 = New System.Windows.Forms.NumericUpDown
        Me.num_DA7 = New System.Windows.Forms.NumericUpDown
        Me.num_DA6 = New System.Windows.Forms.NumericUpDown
        Me.num_DA5 = New System.Windows.Forms.NumericUpDown
        Me.num_DA4 = New System.Windows.Forms.NumericUpDown
        Me.num_DA3 = New System.Windows.Forms.NumericUpDown
        Me.num_DA2 = New System.Windows.Forms.NumericUpDown
        Me.num_DA1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox_J = New System.Windows.Forms.GroupBox
        Me.num_DJ10 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ9 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ8 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ7 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ6 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ5 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ4 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ3 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ2 = New System.Windows.Forms.NumericUpDown
        Me.num_DJ1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox_1 = New System.Windows.Forms.GroupBox
        Me.cmb_SBLevel = New System.Windows.Forms.ComboBox
        Me.lbl_SBLevel = New System.Windows.Forms.Label
        Me.cmb_SBClass = New System.Windows.Forms.ComboBox
        Me.lbl_SBClass = New System.Windows.Forms.Label
        Me.lbl_TipA06 = New System.Windows.Forms.Label
        Me.lbl_J10 = New System.Windows.Forms.Label
        Me.lbl_J1 = New System.Windows.Forms.Label
        Me.lbl_J9 = New System.Windows.Forms.Label
        Me.lbl_J2 = New System.Windows.Forms.Label
        Me.lbl_J8 = New System.Windows.Forms.Label
        Me.lbl_J3 = New System.Windows.Forms.Label
        Me.lbl_J7 = New System.Windows.Forms.Label
        Me.lbl_J4 = New System.Windows.Forms.Label
        Me.lbl_J6 = New System.Windows.Forms.Label
        Me.lbl_J5 = New System.Windows.Forms.Label
        Me.tab_ShipBoardList = New System.Windows.Forms.TabPage
        Me.lbl_TipI01 = New System.Windows.Forms.Label
        Me.GroupBoxSBE = New System.Windows.Forms.GroupBox
        Me.num_SBETechnic5 = New System.Windows.Forms.NumericUpDown
        Me.num_SBETechnic4 = New System.Windows.Forms.NumericUpDown
        Me.num_SBETechnic3 = New System.Windows.Forms.NumericUpDown
        Me.num_SBETechnic2 = New System.Windows.Forms.NumericUpDown
        Me.num_SBETechnic1 = New System.Windows.Forms.NumericUpDown
        Me.num_SBEFormation = New System.Windows.Forms.NumericUpDown
        Me.num_SBEEndure = New System.Windows.Forms.NumericUpDown
        Me.num_SBECubage = New System.Windows.Forms.NumericUpDown
        Me.num_SBEWeight = New System.Windows.Forms.NumericUpDown
        Me.num_SBEPrice = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxSBA = New System.Windows.Forms.GroupBox
        Me.num_SBATechnic5 = New System.Windows.Forms.NumericUpDown
        Me.num_SBATechnic4 = New System.Windows.Forms.NumericUpDown
        Me.num_SBATechnic3 = New System.Windows.Forms.NumericUpDown
        Me.num_SBATechnic2 = New System.Windows.Forms.NumericUpDown
        Me.num_SBATechnic1 = New System.Windows.Forms.NumericUpDown
        Me.num_SBAFormation = New System.Windows.Forms.NumericUpDown
        Me.num_SBAEndure = New System.Windows.Forms.NumericUpDown
        Me.num_SBACubage = New System.Windows.Forms.NumericUpDown
        Me.num_SBAWeight = New System.Windows.Forms.NumericUpDown
        Me.num_SBAPrice = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxSBJ = New System.Windows.Forms.GroupBox
        Me.num_SBJTechnic5 = New System.Windows.Forms.NumericUpDown
        Me.num_SBJTechnic4 = New System.Windows.Forms.NumericUpDown
        Me.num_SBJTechnic3 = New System.Windows.Forms.NumericUpDown
        Me.num_SBJTechnic2 = New System.Windows.Forms.NumericUpDown
        Me.num_SBJTechnic1 = New System.Windows.Forms.NumericUpDown
        Me.num_SBJFormation = New System.Windows.Forms.NumericUpDown
        Me.num_SBJEndure = New System.Windows.Forms.NumericUpDown
        Me.num_SBJCubage = New System.Windows.Forms.NumericUpDown
        Me.num_SBJWeight = New System.Windows.Forms.NumericUpDown
        Me.num_SBJPrice = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxSBG = New System.Windows.Forms.GroupBox
        Me.num_SBGTechnic5 = New System.Windows.Forms.NumericUpDown
        Me.num_SBGTechnic4 = New System.Windows.Forms.NumericUpDown
        Me.num_SBGTechnic3 = New System.Windows.Forms.NumericUpDown
        Me.num_SBGTechnic2 = New System.Windows.Forms.NumericUpDown
        Me.num_SBGTechnic1 = New System.Windows.Forms.NumericUpDown
        Me.num_SBGFormation = New System.Windows.Forms.NumericUpDown
        Me.num_SBGEndure = New System.Windows.Forms.NumericUpDown
        Me.num_SBGCubage = New System.Windows.Forms.NumericUpDown
        Me.num_SBGWeight = New System.Windows.Forms.NumericUpDown
        Me.num_SBGPrice = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxSB1 = New System.Windows.Forms.GroupBox
        Me.cmb_ShipBoardClass = New System.Windows.Forms.ComboBox
        Me.lblSBClass = New System.Windows.Forms.Label
        Me.cmb_ShipBoardLevel = New System.Windows.Forms.ComboBox
        Me.lblSBLevel = New System.Windows.Forms.Label
        Me.lbl_TipA07 = New System.Windows.Forms.Label
        Me.lbl_SBJTechnic5 = New System.Windows.Forms.Label
        Me.lbl_SBJPrice = New System.Windows.Forms.Label
        Me.lbl_SBJTechnic4 = New System.Windows.Forms.Label
        Me.lbl_SBJWeight = New System.Windows.Forms.Label
        Me.lbl_SBJTechnic3 = New System.Windows.Forms.Label
        Me.lbl_SBJCubage = New System.Windows.Forms.Label
        Me.lbl_SBJTechnic2 = New System.Windows.Forms.Label
        Me.lbl_SBJEndure = New System.Windows.Forms.Label
        Me.lbl_SBJTechnic1 = New System.Windows.Forms.Label
        Me.lbl_SBJFormation = New System.Windows.Forms.Label
        Me.tab_About = New System.Windows.Forms.TabPage
        Me.rtb_About = New System.Windows.Forms.RichTextBox
        Me.StatusBar = New System.Windows.Forms.StatusBar
        Me.status_FileName = New System.Windows.Forms.StatusBarPanel
        Me.status_Author = New System.Windows.Forms.StatusBarPanel
        Me.TabControl.SuspendLayout()
        Me.tab_PlayerInfo.SuspendLayout()
        Me.GroupBox_P2.SuspendLayout()
        CType(Me.num_BattleNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbox_PlayerState4.SuspendLayout()
        CType(Me.num_V3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_V7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_BasicState.SuspendLayout()
        CType(Me.num_Budget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_Exploit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_FormationValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_TechnicState3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_TechnicState1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_TechnicState2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_TechnicState4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_TechnicState5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_PrimaryShip.SuspendLayout()
        Me.GroupBox_O3.SuspendLayout()
        CType(Me.num_WeaponAmmo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WeaponShoot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_O4.SuspendLayout()
        CType(Me.num_AssistSetAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_AssistSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_O1.SuspendLayout()
        Me.GroupBox_O2.SuspendLayout()
        CType(Me.num_PWDShipSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_PWDSailTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_PSWaterDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_PSWaterUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_PSLead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SideRecovery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_TakeOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ShipDock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_PWUShipSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DeckRecovery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_PWUSailTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ShipEndure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_SecondaryShip.SuspendLayout()
        Me.tab_ForceFormation_2.SuspendLayout()
        Me.tab_ForceFormation.SuspendLayout()
        CType(Me.num_ForceLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_DIYPlane.SuspendLayout()
        Me.GroupBox_DIYPlane.SuspendLayout()
        CType(Me.num_DPPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DPVoyage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DPEndure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DPManeuver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DPWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DPSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DPWaterDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DPWaterUP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_WeaponList.SuspendLayout()
        Me.GroupBox_WP3.SuspendLayout()
        Me.GroupBox_WP2.SuspendLayout()
        CType(Me.num_WPTechnic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPTechnic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPTechnic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPTechnic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPTechnic5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_WP1.SuspendLayout()
        CType(Me.num_WPAttack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPAmmo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPSpread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_WPPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_EngineList.SuspendLayout()
        Me.GroupBox_E3.SuspendLayout()
        CType(Me.num_ETechnic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ETechnic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ETechnic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ETechnic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ETechnic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_E2.SuspendLayout()
        CType(Me.num_ETurn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_EPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_EWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_EPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_E1.SuspendLayout()
        Me.tab_BackBridgeList.SuspendLayout()
        Me.GroupBox_G.SuspendLayout()
        CType(Me.num_DG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_E.SuspendLayout()
        CType(Me.num_DE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DE1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_A.SuspendLayout()
        CType(Me.num_DA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_J.SuspendLayout()
        CType(Me.num_DJ10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_1.SuspendLayout()
        Me.tab_ShipBoardList.SuspendLayout()
        Me.GroupBoxSBE.SuspendLayout()
        CType(Me.num_SBETechnic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBETechnic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBETechnic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBETechnic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBETechnic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBEFormation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBEEndure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBECubage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBEWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBEPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSBA.SuspendLayout()
        CType(Me.num_SBATechnic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBATechnic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBATechnic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBATechnic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBATechnic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBAFormation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBAEndure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBACubage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBAWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBAPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSBJ.SuspendLayout()
        CType(Me.num_SBJTechnic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJTechnic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJTechnic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJTechnic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJTechnic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJFormation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJEndure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJCubage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBJPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSBG.SuspendLayout()
        CType(Me.num_SBGTechnic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGTechnic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGTechnic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGTechnic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGTechnic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGFormation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGEndure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGCubage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_SBGPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSB1.SuspendLayout()
        Me.tab_About.SuspendLayout()
        CType(Me.status_FileName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.status_Author, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menu_Open, Me.menu_Save, Me.menu_Updata, Me.menu_Unlock, Me.menu_Exit})
        '
        'menu_Open
        '
        Me.menu_Open.Index = 0
        Me.menu_Open.Text = "打开"
        '
        'menu_Save
        '
        Me.menu_Save.Index = 1
        Me.menu_Save.Text = "保存"
        '
        'menu_Updata
        '
        Me.menu_Updata.Enabled = False
        Me.menu_Updata.Index = 2
        Me.menu_Updata.Text = "刷新"
        '
        'menu_Unlock
        '
        Me.menu_Unlock.Enabled = False
        Me.menu_Unlock.Index = 3
        Me.menu_Unlock.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menu_Weapon, Me.menu_Engine, Me.menu_BBridge, Me.menu_ShipBoard, Me.menu_AssistSet})
        Me.menu_Unlock.Text = "解锁"
        '
        'menu_Weapon
        '
        Me.menu_Weapon.Index = 0
        Me.menu_Weapon.Text = "武器部件"
        '
        'menu_Engine
        '
        Me.menu_Engine.Index = 1
        Me.menu_Engine.Text = "动力部件"
        '
        'menu_BBridge
        '
        Me.menu_BBridge.Enabled = False
        Me.menu_BBridge.Index = 2
        Me.menu_BBridge.Text = "船后舰桥"
        '
        'menu_ShipBoard
        '
        Me.menu_ShipBoard.Index = 3
        Me.menu_ShipBoard.Text = "船体部件"
        '
        'menu_AssistSet
        '
        Me.menu_AssistSet.Enabled = False
        Me.menu_AssistSet.Index = 4
        Me.menu_AssistSet.Text = "辅助装置"
        '
        'menu_Exit
        '
        Me.menu_Exit.Index = 4
        Me.menu_Exit.Text = "退出"
        '
        'OpenDialog
        '
        Me.OpenDialog.Filter = "存档文件(*.mi)|*.mi"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.tab_PlayerInfo)
        Me.TabControl.Controls.Add(Me.tab_PrimaryShip)
        Me.TabControl.Controls.Add(Me.tab_SecondaryShip)
        Me.TabControl.Controls.Add(Me.tab_ForceFormation_2)
        Me.TabControl.Controls.Add(Me.tab_ForceFormation)
        Me.TabControl.Controls.Add(Me.tab_DIYPlane)
        Me.TabControl.Controls.Add(Me.tab_WeaponList)
        Me.TabControl.Controls.Add(Me.tab_EngineList)
        Me.TabControl.Controls.Add(Me.tab_BackBridgeList)
        Me.TabControl.Controls.Add(Me.tab_ShipBoardList)
        Me.TabControl.Controls.Add(Me.tab_About)
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Multiline = True
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(515, 542)
        Me.TabControl.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl.TabIndex = 4
        '
        'tab_PlayerInfo
        '
        Me.tab_PlayerInfo.Controls.Add(Me.btn_PassAllGate)
        Me.tab_PlayerInfo.Controls.Add(Me.lstv_GateState)
        Me.tab_PlayerInfo.Controls.Add(Me.GroupBox_P2)
        Me.tab_PlayerInfo.Controls.Add(Me.gbox_PlayerState4)
        Me.tab_PlayerInfo.Controls.Add(Me.lbl_GateStates)
        Me.tab_PlayerInfo.Controls.Add(Me.gb_BasicState)
        Me.tab_PlayerInfo.Controls.Add(Me.lbl_TipA01)
        Me.tab_PlayerInfo.Enabled = False
        Me.tab_PlayerInfo.Location = New System.Drawing.Point(4, 40)
        Me.tab_PlayerInfo.Name = "tab_PlayerInfo"
        Me.tab_PlayerInfo.Size = New System.Drawing.Size(507, 498)
        Me.tab_PlayerInfo.TabIndex = 0
        Me.tab_PlayerInfo.Text = "玩家信息"
        Me.tab_PlayerInfo.UseVisualStyleBackColor = True
        '
        'btn_PassAllGate
        '
        Me.btn_PassAllGate.Location = New System.Drawing.Point(210, 265)
        Me.btn_PassAllGate.Name = "btn_PassAllGate"
        Me.btn_PassAllGate.Size = New System.Drawing.Size(80, 25)
        Me.btn_PassAllGate.TabIndex = 52
        Me.btn_PassAllGate.Text = "全部通关"
        '
        'lstv_GateState
        '
        Me.lstv_GateState.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.col_PassGateID, Me.col_PassGateName, Me.col_UnPass, Me.col_Pass})
        Me.lstv_GateState.FullRowSelect = True
        Me.lstv_GateState.GridLines = True
        Me.lstv_GateState.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstv_GateState.Location = New System.Drawing.Point(10, 293)
        Me.lstv_GateState.MultiSelect = False
        Me.lstv_GateState.Name = "lstv_GateState"
        Me.lstv_GateState.Size = New System.Drawing.Size(280, 189)
        Me.lstv_GateState.TabIndex = 25
        Me.lstv_GateState.UseCompatibleStateImageBehavior = False
        Me.lstv_GateState.View = System.Windows.Forms.View.Details
        '
        'col_PassGateID
        '
        Me.col_PassGateID.Text = ""
        Me.col_PassGateID.Width = 0
        '
        'col_PassGateName
        '
        Me.col_PassGateName.Text = "关卡名称"
        Me.col_PassGateName.Width = 100
        '
        'col_UnPass
        '
        Me.col_UnPass.Text = "未过关"
        Me.col_UnPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.col_UnPass.Width = 70
        '
        'col_Pass
        '
        Me.col_Pass.Text = "已过关"
        Me.col_Pass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.col_Pass.Width = 70
        '
        'GroupBox_P2
        '
        Me.GroupBox_P2.Controls.Add(Me.num_BattleNumber)
        Me.GroupBox_P2.Controls.Add(Me.lbl_BattleNumber)
        Me.GroupBox_P2.Location = New System.Drawing.Point(310, 11)
        Me.GroupBox_P2.Name = "GroupBox_P2"
        Me.GroupBox_P2.Size = New System.Drawing.Size(160, 54)
        Me.GroupBox_P2.TabIndex = 21
        Me.GroupBox_P2.TabStop = False
        Me.GroupBox_P2.Text = "累计战果"
        '
        'num_BattleNumber
        '
        Me.num_BattleNumber.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_BattleNumber.Location = New System.Drawing.Point(80, 22)
        Me.num_BattleNumber.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_BattleNumber.Name = "num_BattleNumber"
        Me.num_BattleNumber.Size = New System.Drawing.Size(70, 20)
        Me.num_BattleNumber.TabIndex = 19
        '
        'lbl_BattleNumber
        '
        Me.lbl_BattleNumber.Location = New System.Drawing.Point(10, 22)
        Me.lbl_BattleNumber.Name = "lbl_BattleNumber"
        Me.lbl_BattleNumber.Size = New System.Drawing.Size(100, 25)
        Me.lbl_BattleNumber.TabIndex = 18
        Me.lbl_BattleNumber.Text = "战斗次数："
        Me.lbl_BattleNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbox_PlayerState4
        '
        Me.gbox_PlayerState4.Controls.Add(Me.num_V3)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V3)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V2)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V2)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V1)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V1)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V6)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V4)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V5)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V11)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V11)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V10)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V10)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V9)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V9)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V8)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V8)
        Me.gbox_PlayerState4.Controls.Add(Me.num_V7)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V7)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V6)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V5)
        Me.gbox_PlayerState4.Controls.Add(Me.lbl_V4)
        Me.gbox_PlayerState4.Location = New System.Drawing.Point(310, 54)
        Me.gbox_PlayerState4.Name = "gbox_PlayerState4"
        Me.gbox_PlayerState4.Size = New System.Drawing.Size(160, 379)
        Me.gbox_PlayerState4.TabIndex = 26
        Me.gbox_PlayerState4.TabStop = False
        '
        'num_V3
        '
        Me.num_V3.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V3.Location = New System.Drawing.Point(80, 87)
        Me.num_V3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V3.Name = "num_V3"
        Me.num_V3.Size = New System.Drawing.Size(70, 20)
        Me.num_V3.TabIndex = 27
        '
        'lbl_V3
        '
        Me.lbl_V3.Location = New System.Drawing.Point(10, 87)
        Me.lbl_V3.Name = "lbl_V3"
        Me.lbl_V3.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V3.TabIndex = 26
        Me.lbl_V3.Text = "战　　舰："
        Me.lbl_V3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_V2
        '
        Me.num_V2.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V2.Location = New System.Drawing.Point(80, 54)
        Me.num_V2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V2.Name = "num_V2"
        Me.num_V2.Size = New System.Drawing.Size(70, 20)
        Me.num_V2.TabIndex = 25
        '
        'lbl_V2
        '
        Me.lbl_V2.Location = New System.Drawing.Point(10, 54)
        Me.lbl_V2.Name = "lbl_V2"
        Me.lbl_V2.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V2.TabIndex = 24
        Me.lbl_V2.Text = "航空战舰："
        Me.lbl_V2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_V1
        '
        Me.num_V1.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V1.Location = New System.Drawing.Point(80, 22)
        Me.num_V1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V1.Name = "num_V1"
        Me.num_V1.Size = New System.Drawing.Size(70, 20)
        Me.num_V1.TabIndex = 23
        '
        'lbl_V1
        '
        Me.lbl_V1.Location = New System.Drawing.Point(10, 22)
        Me.lbl_V1.Name = "lbl_V1"
        Me.lbl_V1.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V1.TabIndex = 22
        Me.lbl_V1.Text = "航空母舰："
        Me.lbl_V1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_V6
        '
        Me.num_V6.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V6.Location = New System.Drawing.Point(80, 184)
        Me.num_V6.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V6.Name = "num_V6"
        Me.num_V6.Size = New System.Drawing.Size(70, 20)
        Me.num_V6.TabIndex = 33
        '
        'num_V4
        '
        Me.num_V4.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V4.Location = New System.Drawing.Point(80, 119)
        Me.num_V4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V4.Name = "num_V4"
        Me.num_V4.Size = New System.Drawing.Size(70, 20)
        Me.num_V4.TabIndex = 29
        '
        'num_V5
        '
        Me.num_V5.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V5.Location = New System.Drawing.Point(80, 152)
        Me.num_V5.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V5.Name = "num_V5"
        Me.num_V5.Size = New System.Drawing.Size(70, 20)
        Me.num_V5.TabIndex = 31
        '
        'num_V11
        '
        Me.num_V11.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V11.Location = New System.Drawing.Point(80, 347)
        Me.num_V11.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V11.Name = "num_V11"
        Me.num_V11.Size = New System.Drawing.Size(70, 20)
        Me.num_V11.TabIndex = 43
        '
        'lbl_V11
        '
        Me.lbl_V11.Location = New System.Drawing.Point(10, 347)
        Me.lbl_V11.Name = "lbl_V11"
        Me.lbl_V11.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V11.TabIndex = 42
        Me.lbl_V11.Text = "救 助 兵："
        Me.lbl_V11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_V10
        '
        Me.num_V10.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V10.Location = New System.Drawing.Point(80, 314)
        Me.num_V10.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V10.Name = "num_V10"
        Me.num_V10.Size = New System.Drawing.Size(70, 20)
        Me.num_V10.TabIndex = 41
        '
        'lbl_V10
        '
        Me.lbl_V10.Location = New System.Drawing.Point(10, 314)
        Me.lbl_V10.Name = "lbl_V10"
        Me.lbl_V10.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V10.TabIndex = 40
        Me.lbl_V10.Text = "航 空 机："
        Me.lbl_V10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_V9
        '
        Me.num_V9.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V9.Location = New System.Drawing.Point(80, 282)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

#End Region

End Class
