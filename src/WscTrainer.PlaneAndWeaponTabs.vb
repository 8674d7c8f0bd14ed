Partial Public Class WscTrainer
    Inherits System.Windows.Forms.Form

    ' 注意: 以下过程是 Windows 窗体设计器所必需的
    ' 可以使用 Windows 窗体设计器修改它。  
    ' 不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'cmb_DPAssist3
        '
        Me.cmb_DPAssist3.Items.AddRange(New Object() {"未装备", "航空用雷达I", "航空用雷达II", "航空用雷达III", "航空用雷达IV", "航空用雷达V", "航空用雷达VI", "航空用雷达VII", "航空用雷达VIII", "雷达干扰器I", "雷达干扰器II", "雷达干扰器III", "雷达干扰器IV", "雷达干扰器V", "雷达干扰器VI", "雷达干扰器VII", "雷达干扰器VIII", "航空用电磁防壁I", "航空用电磁防壁II", "航空用电磁防壁III", "航空用电磁防壁IV", "航空用电磁防壁V", "航空用电磁防壁VI", "フライ·バイ·ワイヤ", "フライ·バイ·ライト", "追加燃料箱I", "追加燃料箱II", "追加燃料箱III", "追加燃料箱IV", "追加燃料箱V", "追加燃料箱VI"})
        Me.cmb_DPAssist3.Location = New System.Drawing.Point(70, 347)
        Me.cmb_DPAssist3.Name = "cmb_DPAssist3"
        Me.cmb_DPAssist3.Size = New System.Drawing.Size(140, 21)
        Me.cmb_DPAssist3.TabIndex = 44
        '
        'lbl_DPEngine
        '
        Me.lbl_DPEngine.Location = New System.Drawing.Point(10, 217)
        Me.lbl_DPEngine.Name = "lbl_DPEngine"
        Me.lbl_DPEngine.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPEngine.TabIndex = 49
        Me.lbl_DPEngine.Text = "动力装置："
        Me.lbl_DPEngine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_DPRecovery
        '
        Me.cmb_DPRecovery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_DPRecovery.Items.AddRange(New Object() {"未装备", "强化レベル1", "强化レベル2", "强化レベル3", "强化レベル4", "强化レベル5", "强化レベル6", "强化レベル7", "强化レベル8", "强化レベル9", "强化レベル10", "强化レベル11", "强化レベル12", "强化レベル13", "强化レベル14", "强化レベル15", "强化レベル16"})
        Me.cmb_DPRecovery.Location = New System.Drawing.Point(70, 249)
        Me.cmb_DPRecovery.Name = "cmb_DPRecovery"
        Me.cmb_DPRecovery.Size = New System.Drawing.Size(140, 21)
        Me.cmb_DPRecovery.TabIndex = 46
        '
        'num_DPPrice
        '
        Me.num_DPPrice.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DPPrice.Location = New System.Drawing.Point(70, 22)
        Me.num_DPPrice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_DPPrice.Name = "num_DPPrice"
        Me.num_DPPrice.Size = New System.Drawing.Size(70, 20)
        Me.num_DPPrice.TabIndex = 21
        '
        'lbl_DPRecovery
        '
        Me.lbl_DPRecovery.Location = New System.Drawing.Point(10, 249)
        Me.lbl_DPRecovery.Name = "lbl_DPRecovery"
        Me.lbl_DPRecovery.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPRecovery.TabIndex = 47
        Me.lbl_DPRecovery.Text = "防御装置："
        Me.lbl_DPRecovery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_DPVoyage
        '
        Me.num_DPVoyage.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DPVoyage.Location = New System.Drawing.Point(70, 54)
        Me.num_DPVoyage.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DPVoyage.Name = "num_DPVoyage"
        Me.num_DPVoyage.Size = New System.Drawing.Size(70, 20)
        Me.num_DPVoyage.TabIndex = 23
        '
        'lbl_DPAssist3
        '
        Me.lbl_DPAssist3.Location = New System.Drawing.Point(10, 347)
        Me.lbl_DPAssist3.Name = "lbl_DPAssist3"
        Me.lbl_DPAssist3.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPAssist3.TabIndex = 45
        Me.lbl_DPAssist3.Text = "第三辅助："
        Me.lbl_DPAssist3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_DPAssist2
        '
        Me.cmb_DPAssist2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_DPAssist2.Items.AddRange(New Object() {"未装备", "航空用雷达I", "航空用雷达II", "航空用雷达III", "航空用雷达IV", "航空用雷达V", "航空用雷达VI", "航空用雷达VII", "航空用雷达VIII", "雷达干扰器I", "雷达干扰器II", "雷达干扰器III", "雷达干扰器IV", "雷达干扰器V", "雷达干扰器VI", "雷达干扰器VII", "雷达干扰器VIII", "航空用电磁防壁I", "航空用电磁防壁II", "航空用电磁防壁III", "航空用电磁防壁IV", "航空用电磁防壁V", "航空用电磁防壁VI", "フライ·バイ·ワイヤ", "フライ·バイ·ライト", "追加燃料箱I", "追加燃料箱II", "追加燃料箱III", "追加燃料箱IV", "追加燃料箱V", "追加燃料箱VI"})
        Me.cmb_DPAssist2.Location = New System.Drawing.Point(70, 314)
        Me.cmb_DPAssist2.Name = "cmb_DPAssist2"
        Me.cmb_DPAssist2.Size = New System.Drawing.Size(140, 21)
        Me.cmb_DPAssist2.TabIndex = 42
        '
        'num_DPEndure
        '
        Me.num_DPEndure.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DPEndure.Location = New System.Drawing.Point(70, 87)
        Me.num_DPEndure.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DPEndure.Name = "num_DPEndure"
        Me.num_DPEndure.Size = New System.Drawing.Size(70, 20)
        Me.num_DPEndure.TabIndex = 25
        '
        'lbl_DPAssist2
        '
        Me.lbl_DPAssist2.Location = New System.Drawing.Point(10, 314)
        Me.lbl_DPAssist2.Name = "lbl_DPAssist2"
        Me.lbl_DPAssist2.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPAssist2.TabIndex = 43
        Me.lbl_DPAssist2.Text = "第二辅助："
        Me.lbl_DPAssist2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_DPAssist1
        '
        Me.cmb_DPAssist1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_DPAssist1.Items.AddRange(New Object() {"未装备", "航空用雷达I", "航空用雷达II", "航空用雷达III", "航空用雷达IV", "航空用雷达V", "航空用雷达VI", "航空用雷达VII", "航空用雷达VIII", "雷达干扰器I", "雷达干扰器II", "雷达干扰器III", "雷达干扰器IV", "雷达干扰器V", "雷达干扰器VI", "雷达干扰器VII", "雷达干扰器VIII", "航空用电磁防壁I", "航空用电磁防壁II", "航空用电磁防壁III", "航空用电磁防壁IV", "航空用电磁防壁V", "航空用电磁防壁VI", "フライ·バイ·ワイヤ", "フライ·バイ·ライト", "追加燃料箱I", "追加燃料箱II", "追加燃料箱III", "追加燃料箱IV", "追加燃料箱V", "追加燃料箱VI"})
        Me.cmb_DPAssist1.Location = New System.Drawing.Point(70, 282)
        Me.cmb_DPAssist1.Name = "cmb_DPAssist1"
        Me.cmb_DPAssist1.Size = New System.Drawing.Size(140, 21)
        Me.cmb_DPAssist1.TabIndex = 40
        '
        'num_DPManeuver
        '
        Me.num_DPManeuver.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DPManeuver.Location = New System.Drawing.Point(70, 119)
        Me.num_DPManeuver.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DPManeuver.Name = "num_DPManeuver"
        Me.num_DPManeuver.Size = New System.Drawing.Size(70, 20)
        Me.num_DPManeuver.TabIndex = 27
        '
        'lbl_DPAssist1
        '
        Me.lbl_DPAssist1.Location = New System.Drawing.Point(10, 282)
        Me.lbl_DPAssist1.Name = "lbl_DPAssist1"
        Me.lbl_DPAssist1.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPAssist1.TabIndex = 41
        Me.lbl_DPAssist1.Text = "第一辅助："
        Me.lbl_DPAssist1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_DPLoadWeapon
        '
        Me.cmb_DPLoadWeapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_DPLoadWeapon.Items.AddRange(New Object() {"未装备", "30kg爆弹", "60kg爆弹", "250kg爆弹", "500kg爆弹", "800kg爆弹", "1t爆弹", "1.5t爆弹", "2t爆弹", "诱导爆弹", "新型诱导爆弹", "特殊弹头爆弹", "新型特殊弹头爆弹", "航空鱼雷I", "航空鱼雷II", "航空鱼雷III", "航空鱼雷IV", "航空鱼雷V", "诱导航空鱼雷I", "诱导航空鱼雷II", "诱导航空鱼雷III", "诱导航空鱼雷IV", "诱导航空鱼雷V", "空对舰导弹I", "空对舰导弹II", "空对舰导弹III", "空对舰导弹IV", "空对舰导弹V", "特殊空对舰导弹", "航空爆雷", "新型航空爆雷", "对潜爆弹", "新型对潜爆弹", "对潜航空鱼雷", "新型对潜航空鱼雷", "火箭弹", "新型火箭弹", "MK81通常爆弹", "对空火箭弹", "新型对空火箭弹", "短距离AAM", "新型短距离AAM", "中距离AAM", "新型中距离AAM", "长距离AAM", "新型长距离AAM"})
        Me.cmb_DPLoadWeapon.Location = New System.Drawing.Point(70, 184)
        Me.cmb_DPLoadWeapon.Name = "cmb_DPLoadWeapon"
        Me.cmb_DPLoadWeapon.Size = New System.Drawing.Size(140, 21)
        Me.cmb_DPLoadWeapon.TabIndex = 38
        '
        'num_DPWeight
        '
        Me.num_DPWeight.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DPWeight.Location = New System.Drawing.Point(210, 22)
        Me.num_DPWeight.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DPWeight.Name = "num_DPWeight"
        Me.num_DPWeight.Size = New System.Drawing.Size(70, 20)
        Me.num_DPWeight.TabIndex = 29
        '
        'lbl_DPLoadWeapon
        '
        Me.lbl_DPLoadWeapon.Location = New System.Drawing.Point(10, 184)
        Me.lbl_DPLoadWeapon.Name = "lbl_DPLoadWeapon"
        Me.lbl_DPLoadWeapon.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPLoadWeapon.TabIndex = 39
        Me.lbl_DPLoadWeapon.Text = "搭载兵器："
        Me.lbl_DPLoadWeapon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_DPFixWeapon
        '
        Me.cmb_DPFixWeapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_DPFixWeapon.Items.AddRange(New Object() {"未装备", "7.7mm航空机枪", "7.92mm航空机枪", "12.7mm航空机枪", "13mm航空机枪", "15mm航空机枪", "20mmバルカン炮", "20mm航空机关炮", "25mm航空机关炮", "27mm航空机关炮", "30mmバルカン炮", "30mm航空机关炮", "37mm航空机关炮", "40mm航空机关炮", "57mm航空机关炮", "75mm炮", "88mm炮", "88mm航空机关炮", "バルス激光炮", "ピーム炮", "诱导ピーム炮", "激光炮"})
        Me.cmb_DPFixWeapon.Location = New System.Drawing.Point(70, 152)
        Me.cmb_DPFixWeapon.Name = "cmb_DPFixWeapon"
        Me.cmb_DPFixWeapon.Size = New System.Drawing.Size(140, 21)
        Me.cmb_DPFixWeapon.TabIndex = 36
        '
        'num_DPSpeed
        '
        Me.num_DPSpeed.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DPSpeed.Location = New System.Drawing.Point(210, 54)
        Me.num_DPSpeed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DPSpeed.Name = "num_DPSpeed"
        Me.num_DPSpeed.Size = New System.Drawing.Size(70, 20)
        Me.num_DPSpeed.TabIndex = 31
        '
        'lbl_DPFixWeapon
        '
        Me.lbl_DPFixWeapon.Location = New System.Drawing.Point(10, 152)
        Me.lbl_DPFixWeapon.Name = "lbl_DPFixWeapon"
        Me.lbl_DPFixWeapon.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPFixWeapon.TabIndex = 37
        Me.lbl_DPFixWeapon.Text = "固定兵器："
        Me.lbl_DPFixWeapon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_DPWaterDown
        '
        Me.num_DPWaterDown.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DPWaterDown.Location = New System.Drawing.Point(210, 119)
        Me.num_DPWaterDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DPWaterDown.Name = "num_DPWaterDown"
        Me.num_DPWaterDown.Size = New System.Drawing.Size(70, 20)
        Me.num_DPWaterDown.TabIndex = 35
        '
        'num_DPWaterUP
        '
        Me.num_DPWaterUP.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DPWaterUP.Location = New System.Drawing.Point(210, 87)
        Me.num_DPWaterUP.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DPWaterUP.Name = "num_DPWaterUP"
        Me.num_DPWaterUP.Size = New System.Drawing.Size(70, 20)
        Me.num_DPWaterUP.TabIndex = 33
        '
        'lbl_DPWaterDown
        '
        Me.lbl_DPWaterDown.Location = New System.Drawing.Point(150, 119)
        Me.lbl_DPWaterDown.Name = "lbl_DPWaterDown"
        Me.lbl_DPWaterDown.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPWaterDown.TabIndex = 34
        Me.lbl_DPWaterDown.Text = "水下索敌："
        Me.lbl_DPWaterDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DPPrice
        '
        Me.lbl_DPPrice.Location = New System.Drawing.Point(10, 22)
        Me.lbl_DPPrice.Name = "lbl_DPPrice"
        Me.lbl_DPPrice.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPPrice.TabIndex = 20
        Me.lbl_DPPrice.Text = "单　　价："
        Me.lbl_DPPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DPVoyage
        '
        Me.lbl_DPVoyage.Location = New System.Drawing.Point(10, 54)
        Me.lbl_DPVoyage.Name = "lbl_DPVoyage"
        Me.lbl_DPVoyage.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPVoyage.TabIndex = 22
        Me.lbl_DPVoyage.Text = "续 航 力："
        Me.lbl_DPVoyage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DPEndure
        '
        Me.lbl_DPEndure.Location = New System.Drawing.Point(10, 87)
        Me.lbl_DPEndure.Name = "lbl_DPEndure"
        Me.lbl_DPEndure.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPEndure.TabIndex = 24
        Me.lbl_DPEndure.Text = "耐 久 力："
        Me.lbl_DPEndure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DPManeuver
        '
        Me.lbl_DPManeuver.Location = New System.Drawing.Point(10, 119)
        Me.lbl_DPManeuver.Name = "lbl_DPManeuver"
        Me.lbl_DPManeuver.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPManeuver.TabIndex = 26
        Me.lbl_DPManeuver.Text = "机 动 性："
        Me.lbl_DPManeuver.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DPWeight
        '
        Me.lbl_DPWeight.Location = New System.Drawing.Point(150, 22)
        Me.lbl_DPWeight.Name = "lbl_DPWeight"
        Me.lbl_DPWeight.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPWeight.TabIndex = 28
        Me.lbl_DPWeight.Text = "当前重量："
        Me.lbl_DPWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DPSpeed
        '
        Me.lbl_DPSpeed.Location = New System.Drawing.Point(150, 54)
        Me.lbl_DPSpeed.Name = "lbl_DPSpeed"
        Me.lbl_DPSpeed.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPSpeed.TabIndex = 30
        Me.lbl_DPSpeed.Text = "速　　度："
        Me.lbl_DPSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DPWaterUP
        '
        Me.lbl_DPWaterUP.Location = New System.Drawing.Point(150, 87)
        Me.lbl_DPWaterUP.Name = "lbl_DPWaterUP"
        Me.lbl_DPWaterUP.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DPWaterUP.TabIndex = 32
        Me.lbl_DPWaterUP.Text = "水上索敌："
        Me.lbl_DPWaterUP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tab_WeaponList
        '
        Me.tab_WeaponList.Controls.Add(Me.lbl_TipF01)
        Me.tab_WeaponList.Controls.Add(Me.GroupBox_WP3)
        Me.tab_WeaponList.Controls.Add(Me.GroupBox_WP2)
        Me.tab_WeaponList.Controls.Add(Me.GroupBox_WP1)
        Me.tab_WeaponList.Controls.Add(Me.lbl_WeaponList)
        Me.tab_WeaponList.Controls.Add(Me.lst_WeaponList)
        Me.tab_WeaponList.Controls.Add(Me.lst_WeaponListW2)
        Me.tab_WeaponList.Controls.Add(Me.lst_WeaponListW3)
        Me.tab_WeaponList.Enabled = False
        Me.tab_WeaponList.Location = New System.Drawing.Point(4, 40)
        Me.tab_WeaponList.Name = "tab_WeaponList"
        Me.tab_WeaponList.Size = New System.Drawing.Size(507, 498)
        Me.tab_WeaponList.TabIndex = 3
        Me.tab_WeaponList.Text = "武器部件"
        Me.tab_WeaponList.UseVisualStyleBackColor = True
        '
        'lbl_TipF01
        '
        Me.lbl_TipF01.ForeColor = System.Drawing.Color.Blue
        Me.lbl_TipF01.Location = New System.Drawing.Point(330, 249)
        Me.lbl_TipF01.Name = "lbl_TipF01"
        Me.lbl_TipF01.Size = New System.Drawing.Size(140, 146)
        Me.lbl_TipF01.TabIndex = 54
        Me.lbl_TipF01.Text = "修改前请备份游戏Date目录下的Weapon.znd文件。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "修改攻击模式所造成的后果" & _
            "请玩家自负，毕竟鱼雷能否击落飞机还待研究。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全部解锁是指在技术等级达到65535后所" & _
            "有武器部件都可以购买。"
        '
        'GroupBox_WP3
        '
        Me.GroupBox_WP3.Controls.Add(Me.chk_WPU)
        Me.GroupBox_WP3.Controls.Add(Me.chk_WPS)
        Me.GroupBox_WP3.Controls.Add(Me.chk_WPG)
        Me.GroupBox_WP3.Controls.Add(Me.chk_WPA)
        Me.GroupBox_WP3.Location = New System.Drawing.Point(190, 298)
        Me.GroupBox_WP3.Name = "GroupBox_WP3"
        Me.GroupBox_WP3.Size = New System.Drawing.Size(120, 98)
        Me.GroupBox_WP3.TabIndex = 51
        Me.GroupBox_WP3.TabStop = False
        Me.GroupBox_WP3.Text = "攻击模式"
        '
        'chk_WPU
        '
        Me.chk_WPU.Location = New System.Drawing.Point(60, 54)
        Me.chk_WPU.Name = "chk_WPU"
        Me.chk_WPU.Size = New System.Drawing.Size(50, 26)
        Me.chk_WPU.TabIndex = 3
        Me.chk_WPU.Text = "对潜"
        '
        'chk_WPS
        '
        Me.chk_WPS.Location = New System.Drawing.Point(10, 54)
        Me.chk_WPS.Name = "chk_WPS"
        Me.chk_WPS.Size = New System.Drawing.Size(50, 26)
        Me.chk_WPS.TabIndex = 2
        Me.chk_WPS.Text = "对舰"
        '
        'chk_WPG
        '
        Me.chk_WPG.Location = New System.Drawing.Point(60, 22)
        Me.chk_WPG.Name = "chk_WPG"
        Me.chk_WPG.Size = New System.Drawing.Size(50, 26)
        Me.chk_WPG.TabIndex = 1
        Me.chk_WPG.Text = "对地"
        '
        'chk_WPA
        '
        Me.chk_WPA.Location = New System.Drawing.Point(10, 22)
        Me.chk_WPA.Name = "chk_WPA"
        Me.chk_WPA.Size = New System.Drawing.Size(50, 26)
        Me.chk_WPA.TabIndex = 0
        Me.chk_WPA.Text = "对空"
        '
        'GroupBox_WP2
        '
        Me.GroupBox_WP2.Controls.Add(Me.num_WPTechnic1)
        Me.GroupBox_WP2.Controls.Add(Me.num_WPTechnic2)
        Me.GroupBox_WP2.Controls.Add(Me.num_WPTechnic3)
        Me.GroupBox_WP2.Controls.Add(Me.num_WPTechnic4)
        Me.GroupBox_WP2.Controls.Add(Me.num_WPTechnic5)
        Me.GroupBox_WP2.Controls.Add(Me.lbl_WPTechnic1)
        Me.GroupBox_WP2.Controls.Add(Me.lbl_WPTechnic2)
        Me.GroupBox_WP2.Controls.Add(Me.lbl_WPTechnic3)
        Me.GroupBox_WP2.Controls.Add(Me.lbl_WPTechnic4)
        Me.GroupBox_WP2.Controls.Add(Me.lbl_WPTechnic5)
        Me.GroupBox_WP2.Location = New System.Drawing.Point(330, 43)
        Me.GroupBox_WP2.Name = "GroupBox_WP2"
        Me.GroupBox_WP2.Size = New System.Drawing.Size(120, 195)
        Me.GroupBox_WP2.TabIndex = 50
        Me.GroupBox_WP2.TabStop = False
        Me.GroupBox_WP2.Text = "技术需求"
        '
        'num_WPTechnic1
        '
        Me.num_WPTechnic1.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPTechnic1.Location = New System.Drawing.Point(50, 22)
        Me.num_WPTechnic1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPTechnic1.Name = "num_WPTechnic1"
        Me.num_WPTechnic1.Size = New System.Drawing.Size(60, 20)
        Me.num_WPTechnic1.TabIndex = 14
        '
        'num_WPTechnic2
        '
        Me.num_WPTechnic2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPTechnic2.Location = New System.Drawing.Point(50, 54)
        Me.num_WPTechnic2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPTechnic2.Name = "num_WPTechnic2"
        Me.num_WPTechnic2.Size = New System.Drawing.Size(60, 20)
        Me.num_WPTechnic2.TabIndex = 15
        '
        'num_WPTechnic3
        '
        Me.num_WPTechnic3.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPTechnic3.Location = New System.Drawing.Point(50, 87)
        Me.num_WPTechnic3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPTechnic3.Name = "num_WPTechnic3"
        Me.num_WPTechnic3.Size = New System.Drawing.Size(60, 20)
        Me.num_WPTechnic3.TabIndex = 16
        '
        'num_WPTechnic4
        '
        Me.num_WPTechnic4.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPTechnic4.Location = New System.Drawing.Point(50, 119)
        Me.num_WPTechnic4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPTechnic4.Name = "num_WPTechnic4"
        Me.num_WPTechnic4.Size = New System.Drawing.Size(60, 20)
        Me.num_WPTechnic4.TabIndex = 17
        '
        'num_WPTechnic5
        '
        Me.num_WPTechnic5.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPTechnic5.Location = New System.Drawing.Point(50, 152)
        Me.num_WPTechnic5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPTechnic5.Name = "num_WPTechnic5"
        Me.num_WPTechnic5.Size = New System.Drawing.Size(60, 20)
        Me.num_WPTechnic5.TabIndex = 19
        '
        'lbl_WPTechnic1
        '
        Me.lbl_WPTechnic1.Location = New System.Drawing.Point(10, 22)
        Me.lbl_WPTechnic1.Name = "lbl_WPTechnic1"
        Me.lbl_WPTechnic1.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPTechnic1.TabIndex = 10
        Me.lbl_WPTechnic1.Text = "航空："
        Me.lbl_WPTechnic1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPTechnic2
        '
        Me.lbl_WPTechnic2.Location = New System.Drawing.Point(10, 54)
        Me.lbl_WPTechnic2.Name = "lbl_WPTechnic2"
        Me.lbl_WPTechnic2.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPTechnic2.TabIndex = 11
        Me.lbl_WPTechnic2.Text = "机关："
        Me.lbl_WPTechnic2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPTechnic3
        '
        Me.lbl_WPTechnic3.Location = New System.Drawing.Point(10, 87)
        Me.lbl_WPTechnic3.Name = "lbl_WPTechnic3"
        Me.lbl_WPTechnic3.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPTechnic3.TabIndex = 12
        Me.lbl_WPTechnic3.Text = "钢材："
        Me.lbl_WPTechnic3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPTechnic4
        '
        Me.lbl_WPTechnic4.Location = New System.Drawing.Point(10, 119)
        Me.lbl_WPTechnic4.Name = "lbl_WPTechnic4"
        Me.lbl_WPTechnic4.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPTechnic4.TabIndex = 13
        Me.lbl_WPTechnic4.Text = "兵器："
        Me.lbl_WPTechnic4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPTechnic5
        '
        Me.lbl_WPTechnic5.Location = New System.Drawing.Point(10, 152)
        Me.lbl_WPTechnic5.Name = "lbl_WPTechnic5"
        Me.lbl_WPTechnic5.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPTechnic5.TabIndex = 18
        Me.lbl_WPTechnic5.Text = "电气："
        Me.lbl_WPTechnic5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_WP1
        '
        Me.GroupBox_WP1.Controls.Add(Me.num_WPAttack)
        Me.GroupBox_WP1.Controls.Add(Me.lbl_WPAttack)
        Me.GroupBox_WP1.Controls.Add(Me.num_WPAmmo)
        Me.GroupBox_WP1.Controls.Add(Me.lbl_WPAmmo)
        Me.GroupBox_WP1.Controls.Add(Me.num_WPSpread)
        Me.GroupBox_WP1.Controls.Add(Me.num_WPLoad)
        Me.GroupBox_WP1.Controls.Add(Me.num_WPRange)
        Me.GroupBox_WP1.Controls.Add(Me.num_WPWeight)
        Me.GroupBox_WP1.Controls.Add(Me.num_WPPrice)
        Me.GroupBox_WP1.Controls.Add(Me.lbl_WPSpread)
        Me.GroupBox_WP1.Controls.Add(Me.lbl_WPLoad)
        Me.GroupBox_WP1.Controls.Add(Me.lbl_WPRange)
        Me.GroupBox_WP1.Controls.Add(Me.lbl_WPWeight)
        Me.GroupBox_WP1.Controls.Add(Me.lbl_WPPrice)
        Me.GroupBox_WP1.Location = New System.Drawing.Point(190, 43)
        Me.GroupBox_WP1.Name = "GroupBox_WP1"
        Me.GroupBox_WP1.Size = New System.Drawing.Size(120, 249)
        Me.GroupBox_WP1.TabIndex = 49
        Me.GroupBox_WP1.TabStop = False
        Me.GroupBox_WP1.Text = "武器属性"
        '
        'num_WPAttack
        '
        Me.num_WPAttack.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPAttack.Location = New System.Drawing.Point(50, 217)
        Me.num_WPAttack.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPAttack.Name = "num_WPAttack"
        Me.num_WPAttack.Size = New System.Drawing.Size(60, 20)
        Me.num_WPAttack.TabIndex = 13
        '
        'lbl_WPAttack
        '
        Me.lbl_WPAttack.Location = New System.Drawing.Point(10, 217)
        Me.lbl_WPAttack.Name = "lbl_WPAttack"
        Me.lbl_WPAttack.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPAttack.TabIndex = 12
        Me.lbl_WPAttack.Text = "攻击："
        Me.lbl_WPAttack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_WPAmmo
        '
        Me.num_WPAmmo.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPAmmo.Location = New System.Drawing.Point(50, 184)
        Me.num_WPAmmo.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPAmmo.Name = "num_WPAmmo"
        Me.num_WPAmmo.Size = New System.Drawing.Size(60, 20)
        Me.num_WPAmmo.TabIndex = 11
        '
        'lbl_WPAmmo
        '
        Me.lbl_WPAmmo.Location = New System.Drawing.Point(10, 184)
        Me.lbl_WPAmmo.Name = "lbl_WPAmmo"
        Me.lbl_WPAmmo.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPAmmo.TabIndex = 10
        Me.lbl_WPAmmo.Text = "弹药："
        Me.lbl_WPAmmo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_WPSpread
        '
        Me.num_WPSpread.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPSpread.Location = New System.Drawing.Point(50, 152)
        Me.num_WPSpread.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPSpread.Name = "num_WPSpread"
        Me.num_WPSpread.Size = New System.Drawing.Size(60, 20)
        Me.num_WPSpread.TabIndex = 9
        '
        'num_WPLoad
        '
        Me.num_WPLoad.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPLoad.Location = New System.Drawing.Point(50, 119)
        Me.num_WPLoad.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPLoad.Name = "num_WPLoad"
        Me.num_WPLoad.Size = New System.Drawing.Size(60, 20)
        Me.num_WPLoad.TabIndex = 7
        '
        'num_WPRange
        '
        Me.num_WPRange.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPRange.Location = New System.Drawing.Point(50, 87)
        Me.num_WPRange.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPRange.Name = "num_WPRange"
        Me.num_WPRange.Size = New System.Drawing.Size(60, 20)
        Me.num_WPRange.TabIndex = 6
        '
        'num_WPWeight
        '
        Me.num_WPWeight.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_WPWeight.Location = New System.Drawing.Point(50, 54)
        Me.num_WPWeight.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WPWeight.Name = "num_WPWeight"
        Me.num_WPWeight.Size = New System.Drawing.Size(60, 20)
        Me.num_WPWeight.TabIndex = 5
        '
        'num_WPPrice
        '
        Me.num_WPPrice.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_WPPrice.Location = New System.Drawing.Point(50, 22)
        Me.num_WPPrice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_WPPrice.Name = "num_WPPrice"
        Me.num_WPPrice.Size = New System.Drawing.Size(60, 20)
        Me.num_WPPrice.TabIndex = 4
        '
        'lbl_WPSpread
        '
        Me.lbl_WPSpread.Location = New System.Drawing.Point(10, 152)
        Me.lbl_WPSpread.Name = "lbl_WPSpread"
        Me.lbl_WPSpread.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPSpread.TabIndex = 8
        Me.lbl_WPSpread.Text = "散布："
        Me.lbl_WPSpread.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPLoad
        '
        Me.lbl_WPLoad.Location = New System.Drawing.Point(10, 119)
        Me.lbl_WPLoad.Name = "lbl_WPLoad"
        Me.lbl_WPLoad.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPLoad.TabIndex = 3
        Me.lbl_WPLoad.Text = "装填："
        Me.lbl_WPLoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPRange
        '
        Me.lbl_WPRange.Location = New System.Drawing.Point(10, 87)
        Me.lbl_WPRange.Name = "lbl_WPRange"
        Me.lbl_WPRange.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPRange.TabIndex = 2
        Me.lbl_WPRange.Text = "射程："
        Me.lbl_WPRange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPWeight
        '
        Me.lbl_WPWeight.Location = New System.Drawing.Point(10, 54)
        Me.lbl_WPWeight.Name = "lbl_WPWeight"
        Me.lbl_WPWeight.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPWeight.TabIndex = 1
        Me.lbl_WPWeight.Text = "重量："
        Me.lbl_WPWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WPPrice
        '
        Me.lbl_WPPrice.Location = New System.Drawing.Point(10, 22)
        Me.lbl_WPPrice.Name = "lbl_WPPrice"
        Me.lbl_WPPrice.Size = New System.Drawing.Size(96, 25)
        Me.lbl_WPPrice.TabIndex = 0
        Me.lbl_WPPrice.Text = "单价："
        Me.lbl_WPPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WeaponList
        '
        Me.lbl_WeaponList.Location = New System.Drawing.Point(10, 11)
        Me.lbl_WeaponList.Name = "lbl_WeaponList"
        Me.lbl_WeaponList.Size = New System.Drawing.Size(100, 25)
        Me.lbl_WeaponList.TabIndex = 1
        Me.lbl_WeaponList.Text = "武器类型："
        Me.lbl_WeaponList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lst_WeaponList
        '
        Me.lst_WeaponList.Location = New System.Drawing.Point(10, 43)
        Me.lst_WeaponList.Name = "lst_WeaponList"
        Me.lst_WeaponList.Size = New System.Drawing.Size(160, 433)
        Me.lst_WeaponList.TabIndex = 0
    End Sub

End Class
