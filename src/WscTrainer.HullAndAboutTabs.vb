Partial Public Class WscTrainer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.num_SBATechnic4.Location = New System.Drawing.Point(10, 282)
        Me.num_SBATechnic4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBATechnic4.Name = "num_SBATechnic4"
        Me.num_SBATechnic4.Size = New System.Drawing.Size(60, 20)
        Me.num_SBATechnic4.TabIndex = 27
        '
        'num_SBATechnic3
        '
        Me.num_SBATechnic3.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBATechnic3.Location = New System.Drawing.Point(10, 249)
        Me.num_SBATechnic3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBATechnic3.Name = "num_SBATechnic3"
        Me.num_SBATechnic3.Size = New System.Drawing.Size(60, 20)
        Me.num_SBATechnic3.TabIndex = 26
        '
        'num_SBATechnic2
        '
        Me.num_SBATechnic2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBATechnic2.Location = New System.Drawing.Point(10, 217)
        Me.num_SBATechnic2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBATechnic2.Name = "num_SBATechnic2"
        Me.num_SBATechnic2.Size = New System.Drawing.Size(60, 20)
        Me.num_SBATechnic2.TabIndex = 25
        '
        'num_SBATechnic1
        '
        Me.num_SBATechnic1.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBATechnic1.Location = New System.Drawing.Point(10, 184)
        Me.num_SBATechnic1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBATechnic1.Name = "num_SBATechnic1"
        Me.num_SBATechnic1.Size = New System.Drawing.Size(60, 20)
        Me.num_SBATechnic1.TabIndex = 24
        '
        'num_SBAFormation
        '
        Me.num_SBAFormation.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBAFormation.Location = New System.Drawing.Point(10, 152)
        Me.num_SBAFormation.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBAFormation.Name = "num_SBAFormation"
        Me.num_SBAFormation.Size = New System.Drawing.Size(60, 20)
        Me.num_SBAFormation.TabIndex = 9
        '
        'num_SBAEndure
        '
        Me.num_SBAEndure.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBAEndure.Location = New System.Drawing.Point(10, 119)
        Me.num_SBAEndure.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBAEndure.Name = "num_SBAEndure"
        Me.num_SBAEndure.Size = New System.Drawing.Size(60, 20)
        Me.num_SBAEndure.TabIndex = 7
        '
        'num_SBACubage
        '
        Me.num_SBACubage.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBACubage.Location = New System.Drawing.Point(10, 87)
        Me.num_SBACubage.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBACubage.Name = "num_SBACubage"
        Me.num_SBACubage.Size = New System.Drawing.Size(60, 20)
        Me.num_SBACubage.TabIndex = 6
        '
        'num_SBAWeight
        '
        Me.num_SBAWeight.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBAWeight.Location = New System.Drawing.Point(10, 54)
        Me.num_SBAWeight.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBAWeight.Name = "num_SBAWeight"
        Me.num_SBAWeight.Size = New System.Drawing.Size(60, 20)
        Me.num_SBAWeight.TabIndex = 5
        '
        'num_SBAPrice
        '
        Me.num_SBAPrice.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBAPrice.Location = New System.Drawing.Point(10, 22)
        Me.num_SBAPrice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBAPrice.Name = "num_SBAPrice"
        Me.num_SBAPrice.Size = New System.Drawing.Size(60, 20)
        Me.num_SBAPrice.TabIndex = 4
        '
        'GroupBoxSBJ
        '
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJTechnic5)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJTechnic4)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJTechnic3)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJTechnic2)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJTechnic1)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJFormation)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJEndure)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJCubage)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJWeight)
        Me.GroupBoxSBJ.Controls.Add(Me.num_SBJPrice)
        Me.GroupBoxSBJ.Location = New System.Drawing.Point(60, 76)
        Me.GroupBoxSBJ.Name = "GroupBoxSBJ"
        Me.GroupBoxSBJ.Size = New System.Drawing.Size(80, 347)
        Me.GroupBoxSBJ.TabIndex = 57
        Me.GroupBoxSBJ.TabStop = False
        Me.GroupBoxSBJ.Text = "日本"
        '
        'num_SBJTechnic5
        '
        Me.num_SBJTechnic5.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBJTechnic5.Location = New System.Drawing.Point(10, 314)
        Me.num_SBJTechnic5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBJTechnic5.Name = "num_SBJTechnic5"
        Me.num_SBJTechnic5.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJTechnic5.TabIndex = 29
        '
        'num_SBJTechnic4
        '
        Me.num_SBJTechnic4.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBJTechnic4.Location = New System.Drawing.Point(10, 282)
        Me.num_SBJTechnic4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBJTechnic4.Name = "num_SBJTechnic4"
        Me.num_SBJTechnic4.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJTechnic4.TabIndex = 27
        '
        'num_SBJTechnic3
        '
        Me.num_SBJTechnic3.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBJTechnic3.Location = New System.Drawing.Point(10, 249)
        Me.num_SBJTechnic3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBJTechnic3.Name = "num_SBJTechnic3"
        Me.num_SBJTechnic3.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJTechnic3.TabIndex = 26
        '
        'num_SBJTechnic2
        '
        Me.num_SBJTechnic2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBJTechnic2.Location = New System.Drawing.Point(10, 217)
        Me.num_SBJTechnic2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBJTechnic2.Name = "num_SBJTechnic2"
        Me.num_SBJTechnic2.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJTechnic2.TabIndex = 25
        '
        'num_SBJTechnic1
        '
        Me.num_SBJTechnic1.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBJTechnic1.Location = New System.Drawing.Point(10, 184)
        Me.num_SBJTechnic1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBJTechnic1.Name = "num_SBJTechnic1"
        Me.num_SBJTechnic1.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJTechnic1.TabIndex = 24
        '
        'num_SBJFormation
        '
        Me.num_SBJFormation.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBJFormation.Location = New System.Drawing.Point(10, 152)
        Me.num_SBJFormation.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBJFormation.Name = "num_SBJFormation"
        Me.num_SBJFormation.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJFormation.TabIndex = 9
        '
        'num_SBJEndure
        '
        Me.num_SBJEndure.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBJEndure.Location = New System.Drawing.Point(10, 119)
        Me.num_SBJEndure.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBJEndure.Name = "num_SBJEndure"
        Me.num_SBJEndure.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJEndure.TabIndex = 7
        '
        'num_SBJCubage
        '
        Me.num_SBJCubage.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBJCubage.Location = New System.Drawing.Point(10, 87)
        Me.num_SBJCubage.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBJCubage.Name = "num_SBJCubage"
        Me.num_SBJCubage.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJCubage.TabIndex = 6
        '
        'num_SBJWeight
        '
        Me.num_SBJWeight.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBJWeight.Location = New System.Drawing.Point(10, 54)
        Me.num_SBJWeight.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBJWeight.Name = "num_SBJWeight"
        Me.num_SBJWeight.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJWeight.TabIndex = 5
        '
        'num_SBJPrice
        '
        Me.num_SBJPrice.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBJPrice.Location = New System.Drawing.Point(10, 22)
        Me.num_SBJPrice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBJPrice.Name = "num_SBJPrice"
        Me.num_SBJPrice.Size = New System.Drawing.Size(60, 20)
        Me.num_SBJPrice.TabIndex = 4
        '
        'GroupBoxSBG
        '
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGTechnic5)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGTechnic4)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGTechnic3)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGTechnic2)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGTechnic1)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGFormation)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGEndure)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGCubage)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGWeight)
        Me.GroupBoxSBG.Controls.Add(Me.num_SBGPrice)
        Me.GroupBoxSBG.Location = New System.Drawing.Point(300, 76)
        Me.GroupBoxSBG.Name = "GroupBoxSBG"
        Me.GroupBoxSBG.Size = New System.Drawing.Size(80, 347)
        Me.GroupBoxSBG.TabIndex = 61
        Me.GroupBoxSBG.TabStop = False
        Me.GroupBoxSBG.Text = "德国"
        '
        'num_SBGTechnic5
        '
        Me.num_SBGTechnic5.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBGTechnic5.Location = New System.Drawing.Point(10, 314)
        Me.num_SBGTechnic5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBGTechnic5.Name = "num_SBGTechnic5"
        Me.num_SBGTechnic5.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGTechnic5.TabIndex = 29
        '
        'num_SBGTechnic4
        '
        Me.num_SBGTechnic4.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBGTechnic4.Location = New System.Drawing.Point(10, 282)
        Me.num_SBGTechnic4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBGTechnic4.Name = "num_SBGTechnic4"
        Me.num_SBGTechnic4.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGTechnic4.TabIndex = 27
        '
        'num_SBGTechnic3
        '
        Me.num_SBGTechnic3.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBGTechnic3.Location = New System.Drawing.Point(10, 249)
        Me.num_SBGTechnic3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBGTechnic3.Name = "num_SBGTechnic3"
        Me.num_SBGTechnic3.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGTechnic3.TabIndex = 26
        '
        'num_SBGTechnic2
        '
        Me.num_SBGTechnic2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBGTechnic2.Location = New System.Drawing.Point(10, 217)
        Me.num_SBGTechnic2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBGTechnic2.Name = "num_SBGTechnic2"
        Me.num_SBGTechnic2.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGTechnic2.TabIndex = 25
        '
        'num_SBGTechnic1
        '
        Me.num_SBGTechnic1.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBGTechnic1.Location = New System.Drawing.Point(10, 184)
        Me.num_SBGTechnic1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBGTechnic1.Name = "num_SBGTechnic1"
        Me.num_SBGTechnic1.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGTechnic1.TabIndex = 24
        '
        'num_SBGFormation
        '
        Me.num_SBGFormation.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBGFormation.Location = New System.Drawing.Point(10, 152)
        Me.num_SBGFormation.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBGFormation.Name = "num_SBGFormation"
        Me.num_SBGFormation.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGFormation.TabIndex = 9
        '
        'num_SBGEndure
        '
        Me.num_SBGEndure.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBGEndure.Location = New System.Drawing.Point(10, 119)
        Me.num_SBGEndure.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBGEndure.Name = "num_SBGEndure"
        Me.num_SBGEndure.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGEndure.TabIndex = 7
        '
        'num_SBGCubage
        '
        Me.num_SBGCubage.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBGCubage.Location = New System.Drawing.Point(10, 87)
        Me.num_SBGCubage.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBGCubage.Name = "num_SBGCubage"
        Me.num_SBGCubage.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGCubage.TabIndex = 6
        '
        'num_SBGWeight
        '
        Me.num_SBGWeight.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBGWeight.Location = New System.Drawing.Point(10, 54)
        Me.num_SBGWeight.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBGWeight.Name = "num_SBGWeight"
        Me.num_SBGWeight.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGWeight.TabIndex = 5
        '
        'num_SBGPrice
        '
        Me.num_SBGPrice.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBGPrice.Location = New System.Drawing.Point(10, 22)
        Me.num_SBGPrice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBGPrice.Name = "num_SBGPrice"
        Me.num_SBGPrice.Size = New System.Drawing.Size(60, 20)
        Me.num_SBGPrice.TabIndex = 4
        '
        'GroupBoxSB1
        '
        Me.GroupBoxSB1.Controls.Add(Me.cmb_ShipBoardClass)
        Me.GroupBoxSB1.Controls.Add(Me.lblSBClass)
        Me.GroupBoxSB1.Controls.Add(Me.cmb_ShipBoardLevel)
        Me.GroupBoxSB1.Controls.Add(Me.lblSBLevel)
        Me.GroupBoxSB1.Controls.Add(Me.lbl_TipA07)
        Me.GroupBoxSB1.Location = New System.Drawing.Point(10, 11)
        Me.GroupBoxSB1.Name = "GroupBoxSB1"
        Me.GroupBoxSB1.Size = New System.Drawing.Size(480, 54)
        Me.GroupBoxSB1.TabIndex = 56
        Me.GroupBoxSB1.TabStop = False
        '
        'cmb_ShipBoardClass
        '
        Me.cmb_ShipBoardClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ShipBoardClass.Location = New System.Drawing.Point(70, 22)
        Me.cmb_ShipBoardClass.Name = "cmb_ShipBoardClass"
        Me.cmb_ShipBoardClass.Size = New System.Drawing.Size(90, 21)
        Me.cmb_ShipBoardClass.TabIndex = 2
        '
        'lblSBClass
        '
        Me.lblSBClass.Location = New System.Drawing.Point(10, 22)
        Me.lblSBClass.Name = "lblSBClass"
        Me.lblSBClass.Size = New System.Drawing.Size(100, 25)
        Me.lblSBClass.TabIndex = 1
        Me.lblSBClass.Text = "船体类型："
        Me.lblSBClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_ShipBoardLevel
        '
        Me.cmb_ShipBoardLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ShipBoardLevel.Items.AddRange(New Object() {"第一级", "第二级", "第三级", "第四级", "第五级", "第六级", "第七级", "第八级", "第九级", "第十级", "第十一级", "第十二级", "第十三级", "第十四级"})
        Me.cmb_ShipBoardLevel.Location = New System.Drawing.Point(230, 22)
        Me.cmb_ShipBoardLevel.Name = "cmb_ShipBoardLevel"
        Me.cmb_ShipBoardLevel.Size = New System.Drawing.Size(80, 21)
        Me.cmb_ShipBoardLevel.TabIndex = 4
        '
        'lblSBLevel
        '
        Me.lblSBLevel.Location = New System.Drawing.Point(170, 22)
        Me.lblSBLevel.Name = "lblSBLevel"
        Me.lblSBLevel.Size = New System.Drawing.Size(100, 25)
        Me.lblSBLevel.TabIndex = 3
        Me.lblSBLevel.Text = "船体等级："
        Me.lblSBLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TipA07
        '
        Me.lbl_TipA07.Location = New System.Drawing.Point(340, 22)
        Me.lbl_TipA07.Name = "lbl_TipA07"
        Me.lbl_TipA07.Size = New System.Drawing.Size(128, 26)
        Me.lbl_TipA07.TabIndex = 5
        Me.lbl_TipA07.Text = "有疑问的请看""关于""。"
        Me.lbl_TipA07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJTechnic5
        '
        Me.lbl_SBJTechnic5.Location = New System.Drawing.Point(20, 390)
        Me.lbl_SBJTechnic5.Name = "lbl_SBJTechnic5"
        Me.lbl_SBJTechnic5.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJTechnic5.TabIndex = 18
        Me.lbl_SBJTechnic5.Text = "电气："
        Me.lbl_SBJTechnic5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJPrice
        '
        Me.lbl_SBJPrice.Location = New System.Drawing.Point(20, 98)
        Me.lbl_SBJPrice.Name = "lbl_SBJPrice"
        Me.lbl_SBJPrice.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJPrice.TabIndex = 0
        Me.lbl_SBJPrice.Text = "单价："
        Me.lbl_SBJPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJTechnic4
        '
        Me.lbl_SBJTechnic4.Location = New System.Drawing.Point(20, 358)
        Me.lbl_SBJTechnic4.Name = "lbl_SBJTechnic4"
        Me.lbl_SBJTechnic4.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJTechnic4.TabIndex = 13
        Me.lbl_SBJTechnic4.Text = "兵器："
        Me.lbl_SBJTechnic4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJWeight
        '
        Me.lbl_SBJWeight.Location = New System.Drawing.Point(20, 130)
        Me.lbl_SBJWeight.Name = "lbl_SBJWeight"
        Me.lbl_SBJWeight.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJWeight.TabIndex = 1
        Me.lbl_SBJWeight.Text = "重量："
        Me.lbl_SBJWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJTechnic3
        '
        Me.lbl_SBJTechnic3.Location = New System.Drawing.Point(20, 325)
        Me.lbl_SBJTechnic3.Name = "lbl_SBJTechnic3"
        Me.lbl_SBJTechnic3.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJTechnic3.TabIndex = 12
        Me.lbl_SBJTechnic3.Text = "钢材："
        Me.lbl_SBJTechnic3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJCubage
        '
        Me.lbl_SBJCubage.Location = New System.Drawing.Point(20, 163)
        Me.lbl_SBJCubage.Name = "lbl_SBJCubage"
        Me.lbl_SBJCubage.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJCubage.TabIndex = 2
        Me.lbl_SBJCubage.Text = "容积："
        Me.lbl_SBJCubage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJTechnic2
        '
        Me.lbl_SBJTechnic2.Location = New System.Drawing.Point(20, 293)
        Me.lbl_SBJTechnic2.Name = "lbl_SBJTechnic2"
        Me.lbl_SBJTechnic2.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJTechnic2.TabIndex = 11
        Me.lbl_SBJTechnic2.Text = "机关："
        Me.lbl_SBJTechnic2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJEndure
        '
        Me.lbl_SBJEndure.Location = New System.Drawing.Point(20, 195)
        Me.lbl_SBJEndure.Name = "lbl_SBJEndure"
        Me.lbl_SBJEndure.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJEndure.TabIndex = 3
        Me.lbl_SBJEndure.Text = "耐久："
        Me.lbl_SBJEndure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJTechnic1
        '
        Me.lbl_SBJTechnic1.Location = New System.Drawing.Point(20, 260)
        Me.lbl_SBJTechnic1.Name = "lbl_SBJTechnic1"
        Me.lbl_SBJTechnic1.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJTechnic1.TabIndex = 10
        Me.lbl_SBJTechnic1.Text = "航空："
        Me.lbl_SBJTechnic1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SBJFormation
        '
        Me.lbl_SBJFormation.Location = New System.Drawing.Point(20, 228)
        Me.lbl_SBJFormation.Name = "lbl_SBJFormation"
        Me.lbl_SBJFormation.Size = New System.Drawing.Size(96, 25)
        Me.lbl_SBJFormation.TabIndex = 8
        Me.lbl_SBJFormation.Text = "编成："
        Me.lbl_SBJFormation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tab_About
        '
        Me.tab_About.Controls.Add(Me.rtb_About)
        Me.tab_About.Location = New System.Drawing.Point(4, 40)
        Me.tab_About.Name = "tab_About"
        Me.tab_About.Size = New System.Drawing.Size(507, 498)
        Me.tab_About.TabIndex = 10
        Me.tab_About.Text = "关于"
        Me.tab_About.UseVisualStyleBackColor = True
        '
        'rtb_About
        '
        Me.rtb_About.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtb_About.Location = New System.Drawing.Point(0, 0)
        Me.rtb_About.Name = "rtb_About"
        Me.rtb_About.ReadOnly = True
        Me.rtb_About.Size = New System.Drawing.Size(507, 498)
        Me.rtb_About.TabIndex = 0
        Me.rtb_About.Text = "使用说明" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1. 点击菜单""打开""，选择游戏的存档文件（*.mi）。存档所在的目录就是游戏目录，其他数据文件都从这里找。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2. 玩家信息、基本船、副船列表、航空部队、编队设置、自制飞机这几页修改的是存档文件。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3. 武器部件修改游戏目录下的Date\Weapon.znd文件。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4. 动力部件修改Date\hlg6*目录下的HlgEnginePara.znd文件。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5. 船后舰桥修改Date\hlg6*目录下的HlgBackPara.znd文件。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "6. 船体部件修改Date\hlg6*目录下的HlgShipPara.znd文件。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "   找不到的数据文件，对应的页不能使用。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "7. 菜单""保存""只保存当前这一页的修改。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "8. 菜单""刷新""重新读取存档和各数据文件。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "9. 菜单""解锁""清除全部武器部件、动力部件或船体部件的锁定，使它们都可以购买。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "修改前请备份存档和以上数据文件。"
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 542)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.status_FileName, Me.status_Author})
        Me.StatusBar.ShowPanels = True
        Me.StatusBar.Size = New System.Drawing.Size(515, 22)
        Me.StatusBar.TabIndex = 5
        '
        'status_FileName
        '
        Me.status_FileName.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.status_FileName.Name = "status_FileName"
        Me.status_FileName.Text = "当前存档：无"
        '
        'status_Author
        '
        Me.status_Author.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.status_Author.Name = "status_Author"
        Me.status_Author.Text = "WscTrainer"
        '
        'WscTrainer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(515, 564)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu
        Me.Name = "WscTrainer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WscTrainer"
        Me.TabControl.ResumeLayout(False)
        Me.tab_PlayerInfo.ResumeLayout(False)
        Me.GroupBox_P2.ResumeLayout(False)
        CType(Me.num_BattleNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbox_PlayerState4.ResumeLayout(False)
        CType(Me.num_V3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_V7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_BasicState.ResumeLayout(False)
        CType(Me.num_Budget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_Exploit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_FormationValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_TechnicState3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_TechnicState1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_TechnicState2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_TechnicState4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_TechnicState5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_PrimaryShip.ResumeLayout(False)
        Me.GroupBox_O3.ResumeLayout(False)
        CType(Me.num_WeaponAmmo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WeaponShoot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_O4.ResumeLayout(False)
        CType(Me.num_AssistSetAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_AssistSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_O1.ResumeLayout(False)
        Me.GroupBox_O2.ResumeLayout(False)
        CType(Me.num_PWDShipSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_PWDSailTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_PSWaterDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_PSWaterUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_PSLead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SideRecovery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_TakeOffTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ShipDock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_PWUShipSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DeckRecovery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_PWUSailTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ShipEndure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_SecondaryShip.ResumeLayout(False)
        Me.tab_ForceFormation_2.ResumeLayout(False)
        Me.tab_ForceFormation.ResumeLayout(False)
        CType(Me.num_ForceLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_DIYPlane.ResumeLayout(False)
        Me.GroupBox_DIYPlane.ResumeLayout(False)
        CType(Me.num_DPPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DPVoyage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DPEndure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DPManeuver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DPWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DPSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DPWaterDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DPWaterUP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_WeaponList.ResumeLayout(False)
        Me.GroupBox_WP3.ResumeLayout(False)
        Me.GroupBox_WP2.ResumeLayout(False)
        CType(Me.num_WPTechnic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPTechnic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPTechnic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPTechnic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPTechnic5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_WP1.ResumeLayout(False)
        CType(Me.num_WPAttack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPAmmo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPSpread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_WPPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_EngineList.ResumeLayout(False)
        Me.GroupBox_E3.ResumeLayout(False)
        CType(Me.num_ETechnic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ETechnic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ETechnic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ETechnic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ETechnic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_E2.ResumeLayout(False)
        CType(Me.num_ETurn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_EPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_EWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_EPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_E1.ResumeLayout(False)
        Me.tab_BackBridgeList.ResumeLayout(False)
        Me.GroupBox_G.ResumeLayout(False)
        CType(Me.num_DG10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_E.ResumeLayout(False)
        CType(Me.num_DE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DE1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_A.ResumeLayout(False)
        CType(Me.num_DA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_J.ResumeLayout(False)
        CType(Me.num_DJ10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DJ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_1.ResumeLayout(False)
        Me.tab_ShipBoardList.ResumeLayout(False)
        Me.GroupBoxSBE.ResumeLayout(False)
        CType(Me.num_SBETechnic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBETechnic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBETechnic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBETechnic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBETechnic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBEFormation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBEEndure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBECubage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBEWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBEPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSBA.ResumeLayout(False)
        CType(Me.num_SBATechnic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBATechnic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBATechnic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBATechnic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBATechnic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBAFormation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBAEndure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBACubage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBAWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBAPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSBJ.ResumeLayout(False)
        CType(Me.num_SBJTechnic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJTechnic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJTechnic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJTechnic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJTechnic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJFormation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJEndure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJCubage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBJPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSBG.ResumeLayout(False)
        CType(Me.num_SBGTechnic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGTechnic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGTechnic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGTechnic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGTechnic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGFormation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGEndure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGCubage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_SBGPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSB1.ResumeLayout(False)
        Me.tab_About.ResumeLayout(False)
        CType(Me.status_FileName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.status_Author, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
