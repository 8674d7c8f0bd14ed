Option Explicit On

Partial Public Class WscTrainer
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "


    ''' <summary>
    ''' Controls declared Friend can be reached from modules in the same project through the form's
    ''' default instance, in the way the modules reach WscTrainer's lists. Private ones can be
    ''' reached only from code inside WscTrainer, so narrowing a Friend field can break module code
    ''' that uses it.
    ''' </summary>
    Friend WithEvents num_PSWaterDown As System.Windows.Forms.NumericUpDown
    Private WithEvents lbl_WaterDown As System.Windows.Forms.Label
    Friend WithEvents num_PSWaterUp As System.Windows.Forms.NumericUpDown
    Private WithEvents lbl_WaterUp As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach to the control. Assigning a different
    ''' control to the field moves those handlers to the new one. Each field holds Nothing until it
    ''' is assigned, so using its events or properties before then fails.
    ''' </summary>
    Friend WithEvents num_PSLead As System.Windows.Forms.NumericUpDown
    Private WithEvents lbl_Lead As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting the Value of any NumericUpDown here outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException. Value is a Decimal, so code that fills these controls from
    ''' unsigned file fields must keep the ranges wide enough for the data it reads.
    ''' </summary>
    Friend WithEvents num_SideRecovery As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_TakeOffTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_ShipDock As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_PWUShipSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_DeckRecovery As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Unlike most labels in this region, this label, the next one and lbl_PSEngine are Friend, so
    ''' module code can set their Text as well as the form itself.
    ''' </summary>
    Friend WithEvents lbl_PSWeight As System.Windows.Forms.Label
    Friend WithEvents lbl_PSTWeight As System.Windows.Forms.Label
    Private WithEvents lbl_ShipDock As System.Windows.Forms.Label
    Private WithEvents lbl_TakeOffTime As System.Windows.Forms.Label
    Private WithEvents lbl_DeckRecovery As System.Windows.Forms.Label
    Private WithEvents lbl_PWUShipSpeed As System.Windows.Forms.Label
    Private WithEvents lbl_SideRecovery As System.Windows.Forms.Label
    Friend WithEvents num_PWUSailTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_ShipEndure As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_PSEngine As System.Windows.Forms.Label
    Private WithEvents lbl_ShipEndure As System.Windows.Forms.Label
    Private WithEvents lbl_PWUSailTime As System.Windows.Forms.Label
    ''' <summary>
    ''' The ListBox fields are Friend, so module code can clear and fill their Items. An index into
    ''' Items is a position, so reordering the items changes what an index stored elsewhere refers
    ''' to.
    ''' </summary>
    Friend WithEvents lst_List As System.Windows.Forms.ListBox
    Friend WithEvents lst_ListW2 As System.Windows.Forms.ListBox
    Private WithEvents lbl_Tip5 As System.Windows.Forms.Label
    Private WithEvents lbl_List As System.Windows.Forms.Label
    Private WithEvents lbl_User As System.Windows.Forms.Label
    ''' <summary>
    ''' The buttons are Private, so only WscTrainer's own handlers can respond to their clicks.
    ''' </summary>
    Private WithEvents btn_Clear As System.Windows.Forms.Button
    Private WithEvents btn_Remove As System.Windows.Forms.Button
    Private WithEvents btn_Add As System.Windows.Forms.Button
    Friend WithEvents lst_User As System.Windows.Forms.ListBox
    Friend WithEvents lst_ListW3 As System.Windows.Forms.ListBox
    Private WithEvents lbl_TipD02 As System.Windows.Forms.Label
    Private WithEvents btn_ShipForceSave As System.Windows.Forms.Button
    Private WithEvents lbl_ShipForceLoad As System.Windows.Forms.Label
    Private WithEvents lbl_ShipLoad As System.Windows.Forms.Label
    Private WithEvents lbl_ForceList As System.Windows.Forms.Label
    ''' <summary>
    ''' Column headers fix the order of a ListView's columns: the first column shows each item's
    ''' Text and the later ones show its SubItems in order. Moving a header therefore shifts which
    ''' value appears under it.
    ''' </summary>
    Private WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Private WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Private WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Private WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Private WithEvents lbl_AirForceLevel As System.Windows.Forms.Label
    Private WithEvents col_Top As System.Windows.Forms.ColumnHeader
    Private WithEvents col_AirForceID As System.Windows.Forms.ColumnHeader
    Private WithEvents col_AirForceName As System.Windows.Forms.ColumnHeader
    Private WithEvents col_AirForceLevel As System.Windows.Forms.ColumnHeader
    Private WithEvents lbl_DPEngine As System.Windows.Forms.Label
    Private WithEvents lbl_DPRecovery As System.Windows.Forms.Label
    Private WithEvents lbl_DPAssist3 As System.Windows.Forms.Label
    Private WithEvents lbl_DPAssist2 As System.Windows.Forms.Label
    Private WithEvents lbl_DPAssist1 As System.Windows.Forms.Label
    Private WithEvents lbl_DPLoadWeapon As System.Windows.Forms.Label
    Private WithEvents lbl_DPFixWeapon As System.Windows.Forms.Label
    Private WithEvents lbl_DPWaterDown As System.Windows.Forms.Label
    Private WithEvents lbl_DPWaterUP As System.Windows.Forms.Label
    Private WithEvents lbl_DPSpeed As System.Windows.Forms.Label
    Private WithEvents lbl_DPWeight As System.Windows.Forms.Label
    Private WithEvents lbl_DPManeuver As System.Windows.Forms.Label
    Private WithEvents lbl_DPEndure As System.Windows.Forms.Label
    Private WithEvents lbl_DPVoyage As System.Windows.Forms.Label
    Private WithEvents lbl_DPPrice As System.Windows.Forms.Label
    Private WithEvents col_PlaneID As System.Windows.Forms.ColumnHeader
    Private WithEvents col_PlaneName As System.Windows.Forms.ColumnHeader
    Private WithEvents col_PlaneClass As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A GroupBox carries its child controls with it, so moving, hiding or disabling the group also
    ''' affects every control placed inside it.
    ''' </summary>
    Private WithEvents GroupBox_WP3 As System.Windows.Forms.GroupBox
    Private WithEvents GroupBox_WP2 As System.Windows.Forms.GroupBox
    Private WithEvents lbl_WPTechnic1 As System.Windows.Forms.Label
    Private WithEvents lbl_WPTechnic2 As System.Windows.Forms.Label
    Private WithEvents lbl_WPTechnic3 As System.Windows.Forms.Label
    Private WithEvents lbl_WPTechnic4 As System.Windows.Forms.Label
    Private WithEvents lbl_WPTechnic5 As System.Windows.Forms.Label
    Private WithEvents GroupBox_WP1 As System.Windows.Forms.GroupBox
    Private WithEvents lbl_WPAttack As System.Windows.Forms.Label
    Private WithEvents lbl_WPAmmo As System.Windows.Forms.Label
    Private WithEvents lbl_WPSpread As System.Windows.Forms.Label
    Private WithEvents lbl_WPLoad As System.Windows.Forms.Label
    Private WithEvents lbl_WPRange As System.Windows.Forms.Label
    Private WithEvents lbl_WPWeight As System.Windows.Forms.Label
    Private WithEvents lbl_WPPrice As System.Windows.Forms.Label
    Private WithEvents lbl_WeaponList As System.Windows.Forms.Label
    Private WithEvents GroupBox_E3 As System.Windows.Forms.GroupBox
    Private WithEvents lbl_ETechnic5 As System.Windows.Forms.Label
    Private WithEvents lbl_ETechnic4 As System.Windows.Forms.Label
    Private WithEvents lbl_ETechnic3 As System.Windows.Forms.Label
#End Region


End Class
