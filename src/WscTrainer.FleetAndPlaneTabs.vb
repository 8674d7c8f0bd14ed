Partial Public Class WscTrainer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'tab_SecondaryShip
        '
        Me.tab_SecondaryShip.Controls.Add(Me.lst_List)
        Me.tab_SecondaryShip.Controls.Add(Me.lst_ListW2)
        Me.tab_SecondaryShip.Controls.Add(Me.lbl_Tip5)
        Me.tab_SecondaryShip.Controls.Add(Me.lbl_List)
        Me.tab_SecondaryShip.Controls.Add(Me.lbl_User)
        Me.tab_SecondaryShip.Controls.Add(Me.btn_Clear)
        Me.tab_SecondaryShip.Controls.Add(Me.btn_Remove)
        Me.tab_SecondaryShip.Controls.Add(Me.btn_Add)
        Me.tab_SecondaryShip.Controls.Add(Me.lst_User)
        Me.tab_SecondaryShip.Controls.Add(Me.lst_ListW3)
        Me.tab_SecondaryShip.Enabled = False
        Me.tab_SecondaryShip.Location = New System.Drawing.Point(4, 40)
        Me.tab_SecondaryShip.Name = "tab_SecondaryShip"
        Me.tab_SecondaryShip.Size = New System.Drawing.Size(507, 498)
        Me.tab_SecondaryShip.TabIndex = 2
        Me.tab_SecondaryShip.Text = "副船列表"
        Me.tab_SecondaryShip.UseVisualStyleBackColor = True
        '
        'lst_List
        '
        Me.lst_List.Location = New System.Drawing.Point(10, 43)
        Me.lst_List.Name = "lst_List"
        Me.lst_List.Size = New System.Drawing.Size(160, 433)
        Me.lst_List.TabIndex = 1
        '
        'lst_ListW2
        '
        Me.lst_ListW2.Items.AddRange(New Object() {"二代副船001", "二代副船002", "二代副船003", "二代副船004", "二代副船005", "二代副船006", "二代副船007", "二代副船008", "二代副船009", "二代副船010", "二代副船011", "二代副船012", "二代副船013", "二代副船014", "二代副船015", "二代副船016", "二代副船017", "二代副船018", "二代副船019", "二代副船020", "二代副船021", "二代副船022", "二代副船023", "二代副船024", "二代副船025", "二代副船026", "二代副船027", "二代副船028", "二代副船029", "二代副船030", "二代副船031", "二代副船032", "二代副船033", "二代副船034", "二代副船035", "二代副船036", "二代副船037", "二代副船038", "二代副船039", "二代副船040", "二代副船041", "二代副船042", "二代副船043", "二代副船044", "二代副船045", "二代副船046", "二代副船047", "二代副船048", "二代副船049", "二代副船050", "二代副船051", "二代副船052", "二代副船053", "二代副船054", "二代副船055", "二代副船056", "二代副船057", "二代副船058", "二代副船059", "二代副船060", "二代副船061", "二代副船062", "二代副船063", "二代副船064", "二代副船065", "二代副船066", "二代副船067", "二代副船068", "二代副船069", "二代副船070", "二代副船071", "二代副船072", "二代副船073", "二代副船074", "二代副船075", "二代副船076", "二代副船077", "二代副船078", "二代副船079", "二代副船080", "二代副船081", "二代副船082", "二代副船083", "二代副船084", "二代副船085", "二代副船086", "二代副船087", "二代副船088", "二代副船089", "二代副船090", "二代副船091", "二代副船092", "二代副船093", "二代副船094", "二代副船095", "二代副船096", "二代副船097", "二代副船098", "二代副船099", "二代副船100", "二代副船101", "二代副船102", "二代副船103", "二代副船104", "二代副船105", "二代副船106", "二代副船107", "二代副船108", "二代副船109", "二代副船110", "二代副船111", "二代副船112", "二代副船113", "二代副船114", "二代副船115", "二代副船116", "二代副船117", "二代副船118", "二代副船119", "二代副船120", "二代副船121", "二代副船122", "二代副船123", "二代副船124", "二代副船125", "二代副船126", "二代副船127", "二代副船128", "二代副船129", "二代副船130", "二代副船131", "二代副船132", "二代副船133", "二代副船134", "二代副船135", "二代副船136", "二代副船137", "二代副船138", "二代副船139", "二代副船140", "二代副船141", "二代副船142", "二代副船143", "二代副船144", "二代副船145", "二代副船146", "二代副船147", "二代副船148", "二代副船149", "二代副船150", "二代副船151", "二代副船152", "二代副船153", "二代副船154", "二代副船155", "二代副船156", "二代副船157", "二代副船158", "二代副船159", "二代副船160", "二代副船161", "二代副船162", "二代副船163", "二代副船164", "二代副船165", "二代副船166"})
        Me.lst_ListW2.Location = New System.Drawing.Point(10, 43)
        Me.lst_ListW2.Name = "lst_ListW2"
        Me.lst_ListW2.Size = New System.Drawing.Size(160, 433)
        Me.lst_ListW2.TabIndex = 8
        Me.lst_ListW2.Visible = False
        '
        'lbl_Tip5
        '
        Me.lbl_Tip5.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tip5.Location = New System.Drawing.Point(185, 249)
        Me.lbl_Tip5.Name = "lbl_Tip5"
        Me.lbl_Tip5.Size = New System.Drawing.Size(100, 146)
        Me.lbl_Tip5.TabIndex = 7
        Me.lbl_Tip5.Text = "在左边选择船只后点击""添加""，在右边选择船只后点击""移除""或""清空""，修改完成后请点击菜单中的""保存""。"
        '
        'lbl_List
        '
        Me.lbl_List.Location = New System.Drawing.Point(10, 11)
        Me.lbl_List.Name = "lbl_List"
        Me.lbl_List.Size = New System.Drawing.Size(100, 25)
        Me.lbl_List.TabIndex = 0
        Me.lbl_List.Text = "可选船只："
        Me.lbl_List.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_User
        '
        Me.lbl_User.Location = New System.Drawing.Point(300, 11)
        Me.lbl_User.Name = "lbl_User"
        Me.lbl_User.Size = New System.Drawing.Size(100, 25)
        Me.lbl_User.TabIndex = 5
        Me.lbl_User.Text = "已有船只："
        Me.lbl_User.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Clear
        '
        Me.btn_Clear.Location = New System.Drawing.Point(195, 184)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(80, 25)
        Me.btn_Clear.TabIndex = 4
        Me.btn_Clear.Text = "清空"
        '
        'btn_Remove
        '
        Me.btn_Remove.Location = New System.Drawing.Point(195, 152)
        Me.btn_Remove.Name = "btn_Remove"
        Me.btn_Remove.Size = New System.Drawing.Size(80, 25)
        Me.btn_Remove.TabIndex = 3
        Me.btn_Remove.Text = "移除"
        '
        'btn_Add
        '
        Me.btn_Add.Location = New System.Drawing.Point(195, 119)
        Me.btn_Add.Name = "btn_Add"
        Me.btn_Add.Size = New System.Drawing.Size(80, 25)
        Me.btn_Add.TabIndex = 2
        Me.btn_Add.Text = "添加"
        '
        'lst_User
        '
        Me.lst_User.Location = New System.Drawing.Point(300, 43)
        Me.lst_User.Name = "lst_User"
        Me.lst_User.Size = New System.Drawing.Size(160, 433)
        Me.lst_User.TabIndex = 6
        '
        'lst_ListW3
        '
        Me.lst_ListW3.Items.AddRange(New Object() {"三代副船001", "三代副船002", "三代副船003", "三代副船004", "三代副船005", "三代副船006", "三代副船007", "三代副船008", "三代副船009", "三代副船010", "三代副船011", "三代副船012", "三代副船013", "三代副船014", "三代副船015", "三代副船016", "三代副船017", "三代副船018", "三代副船019", "三代副船020", "三代副船021", "三代副船022", "三代副船023", "三代副船024", "三代副船025", "三代副船026", "三代副船027", "三代副船028", "三代副船029", "三代副船030", "三代副船031", "三代副船032", "三代副船033", "三代副船034", "三代副船035", "三代副船036", "三代副船037", "三代副船038", "三代副船039", "三代副船040", "三代副船041", "三代副船042", "三代副船043", "三代副船044", "三代副船045", "三代副船046", "三代副船047", "三代副船048", "三代副船049", "三代副船050", "三代副船051", "三代副船052", "三代副船053", "三代副船054", "三代副船055", "三代副船056", "三代副船057", "三代副船058", "三代副船059", "三代副船060", "三代副船061", "三代副船062", "三代副船063", "三代副船064", "三代副船065", "三代副船066", "三代副船067", "三代副船068", "三代副船069", "三代副船070", "三代副船071", "三代副船072", "三代副船073", "三代副船074", "三代副船075", "三代副船076", "三代副船077", "三代副船078", "三代副船079", "三代副船080", "三代副船081", "三代副船082", "三代副船083", "三代副船084", "三代副船085", "三代副船086", "三代副船087", "三代副船088", "三代副船089", "三代副船090", "三代副船091", "三代副船092", "三代副船093", "三代副船094", "三代副船095", "三代副船096", "三代副船097", "三代副船098", "三代副船099", "三代副船100", "三代副船101", "三代副船102", "三代副船103", "三代副船104", "三代副船105", "三代副船106", "三代副船107", "三代副船108", "三代副船109", "三代副船110", "三代副船111", "三代副船112", "三代副船113", "三代副船114", "三代副船115", "三代副船116", "三代副船117", "三代副船118", "三代副船119", "三代副船120", "三代副船121", "三代副船122", "三代副船123", "三代副船124", "三代副船125", "三代副船126", "三代副船127", "三代副船128", "三代副船129", "三代副船130", "三代副船131", "三代副船132", "三代副船133", "三代副船134", "三代副船135", "三代副船136", "三代副船137", "三代副船138", "三代副船139", "三代副船140", "三代副船141", "三代副船142", "三代副船143", "三代副船144", "三代副船145", "三代副船146", "三代副船147", "三代副船148", "三代副船149", "三代副船150", "三代副船151", "三代副船152", "三代副船153", "三代副船154", "三代副船155", "三代副船156", "三代副船157", "三代副船158", "三代副船159", "三代副船160", "三代副船161", "三代副船162", "三代副船163", "三代副船164", "三代副船165", "三代副船166", "三代副船167", "三代副船168", "三代副船169", "三代副船170", "三代副船171", "三代副船172", "三代副船173", "三代副船174", "三代副船175", "三代副船176", "三代副船177", "三代副船178", "三代副船179", "三代副船180", "三代副船181", "三代副船182", "三代副船183", "三代副船184", "三代副船185", "三代副船186", "三代副船187"})
        Me.lst_ListW3.Location = New System.Drawing.Point(10, 43)
        Me.lst_ListW3.Name = "lst_ListW3"
        Me.lst_ListW3.Size = New System.Drawing.Size(160, 433)
        Me.lst_ListW3.TabIndex = 9
        Me.lst_ListW3.Visible = False
        '
        'tab_ForceFormation_2
        '
        Me.tab_ForceFormation_2.Controls.Add(Me.txt_AirForceNumber)
        Me.tab_ForceFormation_2.Controls.Add(Me.btn_AirForceLoad)
        Me.tab_ForceFormation_2.Controls.Add(Me.cmb_AirForceForShip)
        Me.tab_ForceFormation_2.Controls.Add(Me.lbl_AirForceState_1)
        Me.tab_ForceFormation_2.Controls.Add(Me.lbl_AirForceState_0)
        Me.tab_ForceFormation_2.Controls.Add(Me.lbl_AirForceForShip)
        Me.tab_ForceFormation_2.Controls.Add(Me.lst_AirForceLoaded)
        Me.tab_ForceFormation_2.Controls.Add(Me.lst_AirForce)
        Me.tab_ForceFormation_2.Controls.Add(Me.lst_AirForceNumber)
        Me.tab_ForceFormation_2.Controls.Add(Me.lbl_Tip_Air0)
        Me.tab_ForceFormation_2.Enabled = False
        Me.tab_ForceFormation_2.Location = New System.Drawing.Point(4, 40)
        Me.tab_ForceFormation_2.Name = "tab_ForceFormation_2"
        Me.tab_ForceFormation_2.Size = New System.Drawing.Size(507, 498)
        Me.tab_ForceFormation_2.TabIndex = 8
        Me.tab_ForceFormation_2.Text = "航空部队"
        Me.tab_ForceFormation_2.UseVisualStyleBackColor = True
        '
        'txt_AirForceNumber
        '
        Me.txt_AirForceNumber.Location = New System.Drawing.Point(375, 11)
        Me.txt_AirForceNumber.MaxLength = 5
        Me.txt_AirForceNumber.Name = "txt_AirForceNumber"
        Me.txt_AirForceNumber.Size = New System.Drawing.Size(80, 20)
        Me.txt_AirForceNumber.TabIndex = 7
        '
        'btn_AirForceLoad
        '
        Me.btn_AirForceLoad.Location = New System.Drawing.Point(375, 43)
        Me.btn_AirForceLoad.Name = "btn_AirForceLoad"
        Me.btn_AirForceLoad.Size = New System.Drawing.Size(80, 25)
        Me.btn_AirForceLoad.TabIndex = 8
        Me.btn_AirForceLoad.Text = "装载"
        '
        'cmb_AirForceForShip
        '
        Me.cmb_AirForceForShip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_AirForceForShip.Items.AddRange(New Object() {"主力舰01", "主力舰02", "主力舰03", "主力舰04", "主力舰05", "主力舰06", "主力舰07", "主力舰08", "主力舰09", "主力舰10", "主力舰11", "主力舰12"})
        Me.cmb_AirForceForShip.Location = New System.Drawing.Point(80, 11)
        Me.cmb_AirForceForShip.Name = "cmb_AirForceForShip"
        Me.cmb_AirForceForShip.Size = New System.Drawing.Size(130, 21)
        Me.cmb_AirForceForShip.TabIndex = 1
        '
        'lbl_AirForceState_1
        '
        Me.lbl_AirForceState_1.Location = New System.Drawing.Point(150, 43)
        Me.lbl_AirForceState_1.Name = "lbl_AirForceState_1"
        Me.lbl_AirForceState_1.Size = New System.Drawing.Size(75, 25)
        Me.lbl_AirForceState_1.TabIndex = 4
        Me.lbl_AirForceState_1.Text = "数　　量："
        Me.lbl_AirForceState_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_AirForceState_0
        '
        Me.lbl_AirForceState_0.Location = New System.Drawing.Point(10, 43)
        Me.lbl_AirForceState_0.Name = "lbl_AirForceState_0"
        Me.lbl_AirForceState_0.Size = New System.Drawing.Size(100, 25)
        Me.lbl_AirForceState_0.TabIndex = 2
        Me.lbl_AirForceState_0.Text = "已载飞机："
        Me.lbl_AirForceState_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_AirForceForShip
        '
        Me.lbl_AirForceForShip.Location = New System.Drawing.Point(10, 11)
        Me.lbl_AirForceForShip.Name = "lbl_AirForceForShip"
        Me.lbl_AirForceForShip.Size = New System.Drawing.Size(100, 25)
        Me.lbl_AirForceForShip.TabIndex = 0
        Me.lbl_AirForceForShip.Text = "选择舰船："
        Me.lbl_AirForceForShip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_AirForceLoaded
        '
        Me.lst_AirForceLoaded.Location = New System.Drawing.Point(10, 75)
        Me.lst_AirForceLoaded.Name = "lst_AirForceLoaded"
        Me.lst_AirForceLoaded.Size = New System.Drawing.Size(130, 368)
        Me.lst_AirForceLoaded.TabIndex = 3
        '
        'lst_AirForce
        '
        Me.lst_AirForce.Items.AddRange(New Object() {"舰载机01", "舰载机02", "舰载机03", "舰载机04", "舰载机05", "舰载机06", "舰载机07", "舰载机08", "舰载机09", "舰载机10", "舰载机11", "舰载机12", "舰载机13", "舰载机14", "舰载机15", "舰载机16", "舰载机17", "舰载机18", "舰载机19", "舰载机20", "舰载机21", "舰载机22", "舰载机23", "舰载机24", "舰载机25", "舰载机26", "舰载机27", "舰载机28", "舰载机29", "舰载机30", "舰载机31", "舰载机32"})
        Me.lst_AirForce.Location = New System.Drawing.Point(230, 11)
        Me.lst_AirForce.Name = "lst_AirForce"
        Me.lst_AirForce.Size = New System.Drawing.Size(130, 433)
        Me.lst_AirForce.TabIndex = 6
        '
        'lst_AirForceNumber
        '
        Me.lst_AirForceNumber.Location = New System.Drawing.Point(150, 75)
        Me.lst_AirForceNumber.Name = "lst_AirForceNumber"
        Me.lst_AirForceNumber.Size = New System.Drawing.Size(60, 368)
        Me.lst_AirForceNumber.TabIndex = 5
        '
        'lbl_Tip_Air0
        '
        Me.lbl_Tip_Air0.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Tip_Air0.Location = New System.Drawing.Point(375, 81)
        Me.lbl_Tip_Air0.Name = "lbl_Tip_Air0"
        Me.lbl_Tip_Air0.Size = New System.Drawing.Size(120, 146)
        Me.lbl_Tip_Air0.TabIndex = 9
        Me.lbl_Tip_Air0.Text = "先选择舰船和要装载的飞机，在上面的文本框中输入数量（1-65535），然后点击""装载""。"
        '
        'tab_ForceFormation
        '
        Me.tab_ForceFormation.Controls.Add(Me.num_ForceLevel)
        Me.tab_ForceFormation.Controls.Add(Me.lbl_TipD01)
        Me.tab_ForceFormation.Controls.Add(Me.lbl_TipD02)
        Me.tab_ForceFormation.Controls.Add(Me.btn_ShipForceSave)
        Me.tab_ForceFormation.Controls.Add(Me.cmb_ShipForceLoad)
        Me.tab_ForceFormation.Controls.Add(Me.lbl_ShipForceLoad)
        Me.tab_ForceFormation.Controls.Add(Me.lbl_ShipLoad)
        Me.tab_ForceFormation.Controls.Add(Me.lbl_ForceList)
        Me.tab_ForceFormation.Controls.Add(Me.vlst_ForceLoad)
        Me.tab_ForceFormation.Controls.Add(Me.lbl_AirForceLevel)
        Me.tab_ForceFormation.Controls.Add(Me.vlst_ForceList)
        Me.tab_ForceFormation.Enabled = False
        Me.tab_ForceFormation.Location = New System.Drawing.Point(4, 40)
        Me.tab_ForceFormation.Name = "tab_ForceFormation"
        Me.tab_ForceFormation.Size = New System.Drawing.Size(507, 498)
        Me.tab_ForceFormation.TabIndex = 5
        Me.tab_ForceFormation.Text = "编队设置"
        Me.tab_ForceFormation.UseVisualStyleBackColor = True
        '
        'num_ForceLevel
        '
        Me.num_ForceLevel.Location = New System.Drawing.Point(80, 390)
        Me.num_ForceLevel.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_ForceLevel.Name = "num_ForceLevel"
        Me.num_ForceLevel.Size = New System.Drawing.Size(70, 20)
        Me.num_ForceLevel.TabIndex = 3
        '
        'lbl_TipD01
        '
        Me.lbl_TipD01.ForeColor = System.Drawing.Color.Blue
        Me.lbl_TipD01.Location = New System.Drawing.Point(10, 422)
        Me.lbl_TipD01.Name = "lbl_TipD01"
        Me.lbl_TipD01.Size = New System.Drawing.Size(235, 54)
        Me.lbl_TipD01.TabIndex = 4
        Me.lbl_TipD01.Text = "在上面选择一个编队并修改等级，然后点击菜单中的""保存""。"
        '
        'lbl_TipD02
        '
        Me.lbl_TipD02.ForeColor = System.Drawing.Color.Blue
        Me.lbl_TipD02.Location = New System.Drawing.Point(260, 422)
        Me.lbl_TipD02.Name = "lbl_TipD02"
        Me.lbl_TipD02.Size = New System.Drawing.Size(235, 54)
        Me.lbl_TipD02.TabIndex = 10
        Me.lbl_TipD02.Text = "在左边选择一个编队，再选择舰船，然后点击""装载编队""。"
        '
        'btn_ShipForceSave
        '
        Me.btn_ShipForceSave.Location = New System.Drawing.Point(260, 390)
        Me.btn_ShipForceSave.Name = "btn_ShipForceSave"
        Me.btn_ShipForceSave.Size = New System.Drawing.Size(80, 25)
        Me.btn_ShipForceSave.TabIndex = 9
        Me.btn_ShipForceSave.Text = "装载编队"
        '
        'cmb_ShipForceLoad
        '
        Me.cmb_ShipForceLoad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ShipForceLoad.Items.AddRange(New Object() {"主力舰01", "主力舰02", "主力舰03", "主力舰04", "主力舰05", "主力舰06", "主力舰07", "主力舰08", "主力舰09", "主力舰10", "主力舰11", "主力舰12"})
        Me.cmb_ShipForceLoad.Location = New System.Drawing.Point(330, 11)
        Me.cmb_ShipForceLoad.Name = "cmb_ShipForceLoad"
        Me.cmb_ShipForceLoad.Size = New System.Drawing.Size(130, 21)
        Me.cmb_ShipForceLoad.TabIndex = 6
        '
        'lbl_ShipForceLoad
        '
        Me.lbl_ShipForceLoad.Location = New System.Drawing.Point(260, 11)
        Me.lbl_ShipForceLoad.Name = "lbl_ShipForceLoad"
        Me.lbl_ShipForceLoad.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ShipForceLoad.TabIndex = 5
        Me.lbl_ShipForceLoad.Text = "选择舰船："
        Me.lbl_ShipForceLoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ShipLoad
        '
        Me.lbl_ShipLoad.Location = New System.Drawing.Point(260, 43)
        Me.lbl_ShipLoad.Name = "lbl_ShipLoad"
        Me.lbl_ShipLoad.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ShipLoad.TabIndex = 7
        Me.lbl_ShipLoad.Text = "舰船编队："
        Me.lbl_ShipLoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ForceList
        '
        Me.lbl_ForceList.Location = New System.Drawing.Point(10, 11)
        Me.lbl_ForceList.Name = "lbl_ForceList"
        Me.lbl_ForceList.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ForceList.TabIndex = 0
        Me.lbl_ForceList.Text = "编队列表："
        Me.lbl_ForceList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vlst_ForceLoad
        '
        Me.vlst_ForceLoad.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.vlst_ForceLoad.FullRowSelect = True
        Me.vlst_ForceLoad.GridLines = True
        Me.vlst_ForceLoad.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.vlst_ForceLoad.HideSelection = False
        Me.vlst_ForceLoad.Location = New System.Drawing.Point(260, 75)
        Me.vlst_ForceLoad.MultiSelect = False
        Me.vlst_ForceLoad.Name = "vlst_ForceLoad"
        Me.vlst_ForceLoad.Size = New System.Drawing.Size(235, 308)
        Me.vlst_ForceLoad.TabIndex = 8
        Me.vlst_ForceLoad.UseCompatibleStateImageBehavior = False
        Me.vlst_ForceLoad.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "编队"
        Me.ColumnHeader2.Width = 75
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "名称"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "等级"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 40
        '
        'lbl_AirForceLevel
        '
        Me.lbl_AirForceLevel.Location = New System.Drawing.Point(10, 390)
        Me.lbl_AirForceLevel.Name = "lbl_AirForceLevel"
        Me.lbl_AirForceLevel.Size = New System.Drawing.Size(100, 25)
        Me.lbl_AirForceLevel.TabIndex = 2
        Me.lbl_AirForceLevel.Text = "编队等级："
        Me.lbl_AirForceLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vlst_ForceList
        '
        Me.vlst_ForceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.col_Top, Me.col_AirForceID, Me.col_AirForceName, Me.col_AirForceLevel})
        Me.vlst_ForceList.FullRowSelect = True
        Me.vlst_ForceList.GridLines = True
        Me.vlst_ForceList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.vlst_ForceList.HideSelection = False
        Me.vlst_ForceList.Location = New System.Drawing.Point(10, 43)
        Me.vlst_ForceList.MultiSelect = False
        Me.vlst_ForceList.Name = "vlst_ForceList"
        Me.vlst_ForceList.Size = New System.Drawing.Size(235, 340)
        Me.vlst_ForceList.TabIndex = 1
        Me.vlst_ForceList.UseCompatibleStateImageBehavior = False
        Me.vlst_ForceList.View = System.Windows.Forms.View.Details
        '
        'col_Top
        '
        Me.col_Top.Text = ""
        Me.col_Top.Width = 0
        '
        'col_AirForceID
        '
        Me.col_AirForceID.Text = "编队"
        Me.col_AirForceID.Width = 75
        '
        'col_AirForceName
        '
        Me.col_AirForceName.Text = "名称"
        Me.col_AirForceName.Width = 100
        '
        'col_AirForceLevel
        '
        Me.col_AirForceLevel.Text = "等级"
        Me.col_AirForceLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.col_AirForceLevel.Width = 40
        '
        'tab_DIYPlane
        '
        Me.tab_DIYPlane.Controls.Add(Me.vlst_DIYPlane)
        Me.tab_DIYPlane.Controls.Add(Me.GroupBox_DIYPlane)
        Me.tab_DIYPlane.Enabled = False
        Me.tab_DIYPlane.Location = New System.Drawing.Point(4, 40)
        Me.tab_DIYPlane.Name = "tab_DIYPlane"
        Me.tab_DIYPlane.Size = New System.Drawing.Size(507, 498)
        Me.tab_DIYPlane.TabIndex = 9
        Me.tab_DIYPlane.Text = "自制飞机"
        Me.tab_DIYPlane.UseVisualStyleBackColor = True
        '
        'vlst_DIYPlane
        '
        Me.vlst_DIYPlane.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.col_PlaneID, Me.col_PlaneName, Me.col_PlaneClass})
        Me.vlst_DIYPlane.FullRowSelect = True
        Me.vlst_DIYPlane.GridLines = True
        Me.vlst_DIYPlane.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.vlst_DIYPlane.HideSelection = False
        Me.vlst_DIYPlane.Location = New System.Drawing.Point(10, 11)
        Me.vlst_DIYPlane.MultiSelect = False
        Me.vlst_DIYPlane.Name = "vlst_DIYPlane"
        Me.vlst_DIYPlane.Size = New System.Drawing.Size(190, 465)
        Me.vlst_DIYPlane.TabIndex = 0
        Me.vlst_DIYPlane.UseCompatibleStateImageBehavior = False
        Me.vlst_DIYPlane.View = System.Windows.Forms.View.Details
        '
        'col_PlaneID
        '
        Me.col_PlaneID.Text = "编号"
        Me.col_PlaneID.Width = 40
        '
        'col_PlaneName
        '
        Me.col_PlaneName.Text = "名称"
        Me.col_PlaneName.Width = 75
        '
        'col_PlaneClass
        '
        Me.col_PlaneClass.Text = "类型"
        Me.col_PlaneClass.Width = 55
        '
        'GroupBox_DIYPlane
        '
        Me.GroupBox_DIYPlane.Controls.Add(Me.cmb_DPEngine)
        Me.GroupBox_DIYPlane.Controls.Add(Me.cmb_DPAssist3)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPEngine)
        Me.GroupBox_DIYPlane.Controls.Add(Me.cmb_DPRecovery)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPPrice)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPRecovery)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPVoyage)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPAssist3)
        Me.GroupBox_DIYPlane.Controls.Add(Me.cmb_DPAssist2)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPEndure)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPAssist2)
        Me.GroupBox_DIYPlane.Controls.Add(Me.cmb_DPAssist1)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPManeuver)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPAssist1)
        Me.GroupBox_DIYPlane.Controls.Add(Me.cmb_DPLoadWeapon)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPWeight)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPLoadWeapon)
        Me.GroupBox_DIYPlane.Controls.Add(Me.cmb_DPFixWeapon)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPSpeed)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPFixWeapon)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPWaterDown)
        Me.GroupBox_DIYPlane.Controls.Add(Me.num_DPWaterUP)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPWaterDown)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPPrice)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPVoyage)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPEndure)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPManeuver)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPWeight)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPSpeed)
        Me.GroupBox_DIYPlane.Controls.Add(Me.lbl_DPWaterUP)
        Me.GroupBox_DIYPlane.Location = New System.Drawing.Point(205, 11)
        Me.GroupBox_DIYPlane.Name = "GroupBox_DIYPlane"
        Me.GroupBox_DIYPlane.Size = New System.Drawing.Size(290, 385)
        Me.GroupBox_DIYPlane.TabIndex = 1
        Me.GroupBox_DIYPlane.TabStop = False
        Me.GroupBox_DIYPlane.Text = "飞机属性"
        '
        'cmb_DPEngine
        '
        Me.cmb_DPEngine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_DPEngine.Items.AddRange(New Object() {"未装备", "航空发动机01", "航空发动机02", "航空发动机03", "航空发动机04", "航空发动机05", "航空发动机06", "航空发动机07", "航空发动机08", "航空发动机09", "航空发动机10", "航空发动机11", "航空发动机12", "航空发动机13", "航空发动机14", "航空发动机15", "航空发动机16"})
        Me.cmb_DPEngine.Location = New System.Drawing.Point(70, 217)
        Me.cmb_DPEngine.Name = "cmb_DPEngine"
        Me.cmb_DPEngine.Size = New System.Drawing.Size(140, 21)
        Me.cmb_DPEngine.TabIndex = 48
    End Sub

End Class
