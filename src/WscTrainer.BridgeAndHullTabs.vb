Partial Public Class WscTrainer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.num_DG10.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DG10.Location = New System.Drawing.Point(10, 314)
        Me.num_DG10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DG10.Name = "num_DG10"
        Me.num_DG10.Size = New System.Drawing.Size(60, 20)
        Me.num_DG10.TabIndex = 29
        '
        'num_DG9
        '
        Me.num_DG9.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DG9.Location = New System.Drawing.Point(10, 282)
        Me.num_DG9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DG9.Name = "num_DG9"
        Me.num_DG9.Size = New System.Drawing.Size(60, 20)
        Me.num_DG9.TabIndex = 27
        '
        'num_DG8
        '
        Me.num_DG8.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DG8.Location = New System.Drawing.Point(10, 249)
        Me.num_DG8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DG8.Name = "num_DG8"
        Me.num_DG8.Size = New System.Drawing.Size(60, 20)
        Me.num_DG8.TabIndex = 26
        '
        'num_DG7
        '
        Me.num_DG7.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DG7.Location = New System.Drawing.Point(10, 217)
        Me.num_DG7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DG7.Name = "num_DG7"
        Me.num_DG7.Size = New System.Drawing.Size(60, 20)
        Me.num_DG7.TabIndex = 25
        '
        'num_DG6
        '
        Me.num_DG6.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DG6.Location = New System.Drawing.Point(10, 184)
        Me.num_DG6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DG6.Name = "num_DG6"
        Me.num_DG6.Size = New System.Drawing.Size(60, 20)
        Me.num_DG6.TabIndex = 24
        '
        'num_DG5
        '
        Me.num_DG5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DG5.Location = New System.Drawing.Point(10, 152)
        Me.num_DG5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DG5.Name = "num_DG5"
        Me.num_DG5.Size = New System.Drawing.Size(60, 20)
        Me.num_DG5.TabIndex = 9
        '
        'num_DG4
        '
        Me.num_DG4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DG4.Location = New System.Drawing.Point(10, 119)
        Me.num_DG4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DG4.Name = "num_DG4"
        Me.num_DG4.Size = New System.Drawing.Size(60, 20)
        Me.num_DG4.TabIndex = 7
        '
        'num_DG3
        '
        Me.num_DG3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DG3.Location = New System.Drawing.Point(10, 87)
        Me.num_DG3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DG3.Name = "num_DG3"
        Me.num_DG3.Size = New System.Drawing.Size(60, 20)
        Me.num_DG3.TabIndex = 6
        '
        'num_DG2
        '
        Me.num_DG2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DG2.Location = New System.Drawing.Point(10, 54)
        Me.num_DG2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DG2.Name = "num_DG2"
        Me.num_DG2.Size = New System.Drawing.Size(60, 20)
        Me.num_DG2.TabIndex = 5
        '
        'num_DG1
        '
        Me.num_DG1.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DG1.Location = New System.Drawing.Point(10, 22)
        Me.num_DG1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_DG1.Name = "num_DG1"
        Me.num_DG1.Size = New System.Drawing.Size(60, 20)
        Me.num_DG1.TabIndex = 4
        '
        'GroupBox_E
        '
        Me.GroupBox_E.Controls.Add(Me.num_DE10)
        Me.GroupBox_E.Controls.Add(Me.num_DE9)
        Me.GroupBox_E.Controls.Add(Me.num_DE8)
        Me.GroupBox_E.Controls.Add(Me.num_DE7)
        Me.GroupBox_E.Controls.Add(Me.num_DE6)
        Me.GroupBox_E.Controls.Add(Me.num_DE5)
        Me.GroupBox_E.Controls.Add(Me.num_DE4)
        Me.GroupBox_E.Controls.Add(Me.num_DE3)
        Me.GroupBox_E.Controls.Add(Me.num_DE2)
        Me.GroupBox_E.Controls.Add(Me.num_DE1)
        Me.GroupBox_E.Location = New System.Drawing.Point(220, 76)
        Me.GroupBox_E.Name = "GroupBox_E"
        Me.GroupBox_E.Size = New System.Drawing.Size(80, 347)
        Me.GroupBox_E.TabIndex = 50
        Me.GroupBox_E.TabStop = False
        Me.GroupBox_E.Text = "英国"
        '
        'num_DE10
        '
        Me.num_DE10.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DE10.Location = New System.Drawing.Point(10, 314)
        Me.num_DE10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DE10.Name = "num_DE10"
        Me.num_DE10.Size = New System.Drawing.Size(60, 20)
        Me.num_DE10.TabIndex = 29
        '
        'num_DE9
        '
        Me.num_DE9.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DE9.Location = New System.Drawing.Point(10, 282)
        Me.num_DE9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DE9.Name = "num_DE9"
        Me.num_DE9.Size = New System.Drawing.Size(60, 20)
        Me.num_DE9.TabIndex = 27
        '
        'num_DE8
        '
        Me.num_DE8.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DE8.Location = New System.Drawing.Point(10, 249)
        Me.num_DE8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DE8.Name = "num_DE8"
        Me.num_DE8.Size = New System.Drawing.Size(60, 20)
        Me.num_DE8.TabIndex = 26
        '
        'num_DE7
        '
        Me.num_DE7.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DE7.Location = New System.Drawing.Point(10, 217)
        Me.num_DE7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DE7.Name = "num_DE7"
        Me.num_DE7.Size = New System.Drawing.Size(60, 20)
        Me.num_DE7.TabIndex = 25
        '
        'num_DE6
        '
        Me.num_DE6.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DE6.Location = New System.Drawing.Point(10, 184)
        Me.num_DE6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DE6.Name = "num_DE6"
        Me.num_DE6.Size = New System.Drawing.Size(60, 20)
        Me.num_DE6.TabIndex = 24
        '
        'num_DE5
        '
        Me.num_DE5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DE5.Location = New System.Drawing.Point(10, 152)
        Me.num_DE5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DE5.Name = "num_DE5"
        Me.num_DE5.Size = New System.Drawing.Size(60, 20)
        Me.num_DE5.TabIndex = 9
        '
        'num_DE4
        '
        Me.num_DE4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DE4.Location = New System.Drawing.Point(10, 119)
        Me.num_DE4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DE4.Name = "num_DE4"
        Me.num_DE4.Size = New System.Drawing.Size(60, 20)
        Me.num_DE4.TabIndex = 7
        '
        'num_DE3
        '
        Me.num_DE3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DE3.Location = New System.Drawing.Point(10, 87)
        Me.num_DE3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DE3.Name = "num_DE3"
        Me.num_DE3.Size = New System.Drawing.Size(60, 20)
        Me.num_DE3.TabIndex = 6
        '
        'num_DE2
        '
        Me.num_DE2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DE2.Location = New System.Drawing.Point(10, 54)
        Me.num_DE2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DE2.Name = "num_DE2"
        Me.num_DE2.Size = New System.Drawing.Size(60, 20)
        Me.num_DE2.TabIndex = 5
        '
        'num_DE1
        '
        Me.num_DE1.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DE1.Location = New System.Drawing.Point(10, 22)
        Me.num_DE1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_DE1.Name = "num_DE1"
        Me.num_DE1.Size = New System.Drawing.Size(60, 20)
        Me.num_DE1.TabIndex = 4
        '
        'GroupBox_A
        '
        Me.GroupBox_A.Controls.Add(Me.num_DA10)
        Me.GroupBox_A.Controls.Add(Me.num_DA9)
        Me.GroupBox_A.Controls.Add(Me.num_DA8)
        Me.GroupBox_A.Controls.Add(Me.num_DA7)
        Me.GroupBox_A.Controls.Add(Me.num_DA6)
        Me.GroupBox_A.Controls.Add(Me.num_DA5)
        Me.GroupBox_A.Controls.Add(Me.num_DA4)
        Me.GroupBox_A.Controls.Add(Me.num_DA3)
        Me.GroupBox_A.Controls.Add(Me.num_DA2)
        Me.GroupBox_A.Controls.Add(Me.num_DA1)
        Me.GroupBox_A.Location = New System.Drawing.Point(140, 76)
        Me.GroupBox_A.Name = "GroupBox_A"
        Me.GroupBox_A.Size = New System.Drawing.Size(80, 347)
        Me.GroupBox_A.TabIndex = 49
        Me.GroupBox_A.TabStop = False
        Me.GroupBox_A.Text = "美国"
        '
        'num_DA10
        '
        Me.num_DA10.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DA10.Location = New System.Drawing.Point(10, 314)
        Me.num_DA10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DA10.Name = "num_DA10"
        Me.num_DA10.Size = New System.Drawing.Size(60, 20)
        Me.num_DA10.TabIndex = 29
        '
        'num_DA9
        '
        Me.num_DA9.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DA9.Location = New System.Drawing.Point(10, 282)
        Me.num_DA9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DA9.Name = "num_DA9"
        Me.num_DA9.Size = New System.Drawing.Size(60, 20)
        Me.num_DA9.TabIndex = 27
        '
        'num_DA8
        '
        Me.num_DA8.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DA8.Location = New System.Drawing.Point(10, 249)
        Me.num_DA8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DA8.Name = "num_DA8"
        Me.num_DA8.Size = New System.Drawing.Size(60, 20)
        Me.num_DA8.TabIndex = 26
        '
        'num_DA7
        '
        Me.num_DA7.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DA7.Location = New System.Drawing.Point(10, 217)
        Me.num_DA7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DA7.Name = "num_DA7"
        Me.num_DA7.Size = New System.Drawing.Size(60, 20)
        Me.num_DA7.TabIndex = 25
        '
        'num_DA6
        '
        Me.num_DA6.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DA6.Location = New System.Drawing.Point(10, 184)
        Me.num_DA6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DA6.Name = "num_DA6"
        Me.num_DA6.Size = New System.Drawing.Size(60, 20)
        Me.num_DA6.TabIndex = 24
        '
        'num_DA5
        '
        Me.num_DA5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DA5.Location = New System.Drawing.Point(10, 152)
        Me.num_DA5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DA5.Name = "num_DA5"
        Me.num_DA5.Size = New System.Drawing.Size(60, 20)
        Me.num_DA5.TabIndex = 9
        '
        'num_DA4
        '
        Me.num_DA4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DA4.Location = New System.Drawing.Point(10, 119)
        Me.num_DA4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DA4.Name = "num_DA4"
        Me.num_DA4.Size = New System.Drawing.Size(60, 20)
        Me.num_DA4.TabIndex = 7
        '
        'num_DA3
        '
        Me.num_DA3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DA3.Location = New System.Drawing.Point(10, 87)
        Me.num_DA3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DA3.Name = "num_DA3"
        Me.num_DA3.Size = New System.Drawing.Size(60, 20)
        Me.num_DA3.TabIndex = 6
        '
        'num_DA2
        '
        Me.num_DA2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DA2.Location = New System.Drawing.Point(10, 54)
        Me.num_DA2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DA2.Name = "num_DA2"
        Me.num_DA2.Size = New System.Drawing.Size(60, 20)
        Me.num_DA2.TabIndex = 5
        '
        'num_DA1
        '
        Me.num_DA1.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DA1.Location = New System.Drawing.Point(10, 22)
        Me.num_DA1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_DA1.Name = "num_DA1"
        Me.num_DA1.Size = New System.Drawing.Size(60, 20)
        Me.num_DA1.TabIndex = 4
        '
        'GroupBox_J
        '
        Me.GroupBox_J.Controls.Add(Me.num_DJ10)
        Me.GroupBox_J.Controls.Add(Me.num_DJ9)
        Me.GroupBox_J.Controls.Add(Me.num_DJ8)
        Me.GroupBox_J.Controls.Add(Me.num_DJ7)
        Me.GroupBox_J.Controls.Add(Me.num_DJ6)
        Me.GroupBox_J.Controls.Add(Me.num_DJ5)
        Me.GroupBox_J.Controls.Add(Me.num_DJ4)
        Me.GroupBox_J.Controls.Add(Me.num_DJ3)
        Me.GroupBox_J.Controls.Add(Me.num_DJ2)
        Me.GroupBox_J.Controls.Add(Me.num_DJ1)
        Me.GroupBox_J.Location = New System.Drawing.Point(60, 76)
        Me.GroupBox_J.Name = "GroupBox_J"
        Me.GroupBox_J.Size = New System.Drawing.Size(80, 347)
        Me.GroupBox_J.TabIndex = 48
        Me.GroupBox_J.TabStop = False
        Me.GroupBox_J.Text = "日本"
        '
        'num_DJ10
        '
        Me.num_DJ10.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DJ10.Location = New System.Drawing.Point(10, 314)
        Me.num_DJ10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DJ10.Name = "num_DJ10"
        Me.num_DJ10.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ10.TabIndex = 19
        '
        'num_DJ9
        '
        Me.num_DJ9.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DJ9.Location = New System.Drawing.Point(10, 282)
        Me.num_DJ9.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DJ9.Name = "num_DJ9"
        Me.num_DJ9.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ9.TabIndex = 17
        '
        'num_DJ8
        '
        Me.num_DJ8.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DJ8.Location = New System.Drawing.Point(10, 249)
        Me.num_DJ8.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DJ8.Name = "num_DJ8"
        Me.num_DJ8.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ8.TabIndex = 16
        '
        'num_DJ7
        '
        Me.num_DJ7.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DJ7.Location = New System.Drawing.Point(10, 217)
        Me.num_DJ7.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DJ7.Name = "num_DJ7"
        Me.num_DJ7.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ7.TabIndex = 15
        '
        'num_DJ6
        '
        Me.num_DJ6.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DJ6.Location = New System.Drawing.Point(10, 184)
        Me.num_DJ6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DJ6.Name = "num_DJ6"
        Me.num_DJ6.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ6.TabIndex = 14
        '
        'num_DJ5
        '
        Me.num_DJ5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DJ5.Location = New System.Drawing.Point(10, 152)
        Me.num_DJ5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DJ5.Name = "num_DJ5"
        Me.num_DJ5.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ5.TabIndex = 9
        '
        'num_DJ4
        '
        Me.num_DJ4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DJ4.Location = New System.Drawing.Point(10, 119)
        Me.num_DJ4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DJ4.Name = "num_DJ4"
        Me.num_DJ4.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ4.TabIndex = 7
        '
        'num_DJ3
        '
        Me.num_DJ3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_DJ3.Location = New System.Drawing.Point(10, 87)
        Me.num_DJ3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.num_DJ3.Name = "num_DJ3"
        Me.num_DJ3.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ3.TabIndex = 6
        '
        'num_DJ2
        '
        Me.num_DJ2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_DJ2.Location = New System.Drawing.Point(10, 54)
        Me.num_DJ2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DJ2.Name = "num_DJ2"
        Me.num_DJ2.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ2.TabIndex = 5
        '
        'num_DJ1
        '
        Me.num_DJ1.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_DJ1.Location = New System.Drawing.Point(10, 22)
        Me.num_DJ1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_DJ1.Name = "num_DJ1"
        Me.num_DJ1.Size = New System.Drawing.Size(60, 20)
        Me.num_DJ1.TabIndex = 4
        '
        'GroupBox_1
        '
        Me.GroupBox_1.Controls.Add(Me.cmb_SBLevel)
        Me.GroupBox_1.Controls.Add(Me.lbl_SBLevel)
        Me.GroupBox_1.Controls.Add(Me.cmb_SBClass)
        Me.GroupBox_1.Controls.Add(Me.lbl_SBClass)
        Me.GroupBox_1.Controls.Add(Me.lbl_TipA06)
        Me.GroupBox_1.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox_1.Name = "GroupBox_1"
        Me.GroupBox_1.Size = New System.Drawing.Size(480, 54)
        Me.GroupBox_1.TabIndex = 47
        Me.GroupBox_1.TabStop = False
        '
        'cmb_SBLevel
        '
        Me.cmb_SBLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_SBLevel.Items.AddRange(New Object() {"第一级", "第二级", "第三级", "第四级", "第五级", "第六级", "第七级", "第八级", "第九级", "第十级"})
        Me.cmb_SBLevel.Location = New System.Drawing.Point(230, 22)
        Me.cmb_SBLevel.Name = "cmb_SBLevel"
        Me.cmb_SBLevel.Size = New System.Drawing.Size(80, 21)
        Me.cmb_SBLevel.TabIndex = 4
        '
        'lbl_SBLevel
        '
        Me.lbl_SBLevel.Location = New System.Drawing.Point(170, 22)
        Me.lbl_SBLevel.Name = "lbl_SBLevel"
        Me.lbl_SBLevel.Size = New System.Drawing.Size(100, 25)
        Me.lbl_SBLevel.TabIndex = 3
        Me.lbl_SBLevel.Text = "舰桥等级："
        Me.lbl_SBLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_SBClass
        '
        Me.cmb_SBClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_SBClass.Items.AddRange(New Object() {"战舰后舰桥", "巡洋后舰桥", "驱逐后舰桥"})
        Me.cmb_SBClass.Location = New System.Drawing.Point(70, 22)
        Me.cmb_SBClass.Name = "cmb_SBClass"
        Me.cmb_SBClass.Size = New System.Drawing.Size(90, 21)
        Me.cmb_SBClass.TabIndex = 2
        '
        'lbl_SBClass
        '
        Me.lbl_SBClass.Location = New System.Drawing.Point(10, 22)
        Me.lbl_SBClass.Name = "lbl_SBClass"
        Me.lbl_SBClass.Size = New System.Drawing.Size(100, 25)
        Me.lbl_SBClass.TabIndex = 1
        Me.lbl_SBClass.Text = "舰桥类型："
        Me.lbl_SBClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TipA06
        '
        Me.lbl_TipA06.Location = New System.Drawing.Point(340, 22)
        Me.lbl_TipA06.Name = "lbl_TipA06"
        Me.lbl_TipA06.Size = New System.Drawing.Size(128, 26)
        Me.lbl_TipA06.TabIndex = 5
        Me.lbl_TipA06.Text = "有疑问的请看""关于""。"
        Me.lbl_TipA06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J10
        '
        Me.lbl_J10.Location = New System.Drawing.Point(20, 390)
        Me.lbl_J10.Name = "lbl_J10"
        Me.lbl_J10.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J10.TabIndex = 18
        Me.lbl_J10.Text = "电气："
        Me.lbl_J10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J1
        '
        Me.lbl_J1.Location = New System.Drawing.Point(20, 98)
        Me.lbl_J1.Name = "lbl_J1"
        Me.lbl_J1.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J1.TabIndex = 0
        Me.lbl_J1.Text = "单价："
        Me.lbl_J1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J9
        '
        Me.lbl_J9.Location = New System.Drawing.Point(20, 358)
        Me.lbl_J9.Name = "lbl_J9"
        Me.lbl_J9.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J9.TabIndex = 13
        Me.lbl_J9.Text = "兵器："
        Me.lbl_J9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J2
        '
        Me.lbl_J2.Location = New System.Drawing.Point(20, 130)
        Me.lbl_J2.Name = "lbl_J2"
        Me.lbl_J2.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J2.TabIndex = 1
        Me.lbl_J2.Text = "重量："
        Me.lbl_J2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J8
        '
        Me.lbl_J8.Location = New System.Drawing.Point(20, 325)
        Me.lbl_J8.Name = "lbl_J8"
        Me.lbl_J8.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J8.TabIndex = 12
        Me.lbl_J8.Text = "钢材："
        Me.lbl_J8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J3
        '
        Me.lbl_J3.Location = New System.Drawing.Point(20, 163)
        Me.lbl_J3.Name = "lbl_J3"
        Me.lbl_J3.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J3.TabIndex = 2
        Me.lbl_J3.Text = "指挥："
        Me.lbl_J3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J7
        '
        Me.lbl_J7.Location = New System.Drawing.Point(20, 293)
        Me.lbl_J7.Name = "lbl_J7"
        Me.lbl_J7.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J7.TabIndex = 11
        Me.lbl_J7.Text = "机关："
        Me.lbl_J7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J4
        '
        Me.lbl_J4.Location = New System.Drawing.Point(20, 195)
        Me.lbl_J4.Name = "lbl_J4"
        Me.lbl_J4.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J4.TabIndex = 3
        Me.lbl_J4.Text = "水上："
        Me.lbl_J4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J6
        '
        Me.lbl_J6.Location = New System.Drawing.Point(20, 260)
        Me.lbl_J6.Name = "lbl_J6"
        Me.lbl_J6.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J6.TabIndex = 10
        Me.lbl_J6.Text = "航空："
        Me.lbl_J6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_J5
        '
        Me.lbl_J5.Location = New System.Drawing.Point(20, 228)
        Me.lbl_J5.Name = "lbl_J5"
        Me.lbl_J5.Size = New System.Drawing.Size(96, 25)
        Me.lbl_J5.TabIndex = 8
        Me.lbl_J5.Text = "水下："
        Me.lbl_J5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tab_ShipBoardList
        '
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_TipI01)
        Me.tab_ShipBoardList.Controls.Add(Me.GroupBoxSBE)
        Me.tab_ShipBoardList.Controls.Add(Me.GroupBoxSBA)
        Me.tab_ShipBoardList.Controls.Add(Me.GroupBoxSBJ)
        Me.tab_ShipBoardList.Controls.Add(Me.GroupBoxSBG)
        Me.tab_ShipBoardList.Controls.Add(Me.GroupBoxSB1)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJTechnic5)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJPrice)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJTechnic4)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJWeight)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJTechnic3)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJCubage)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJTechnic2)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJEndure)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJTechnic1)
        Me.tab_ShipBoardList.Controls.Add(Me.lbl_SBJFormation)
        Me.tab_ShipBoardList.Enabled = False
        Me.tab_ShipBoardList.Location = New System.Drawing.Point(4, 40)
        Me.tab_ShipBoardList.Name = "tab_ShipBoardList"
        Me.tab_ShipBoardList.Size = New System.Drawing.Size(507, 498)
        Me.tab_ShipBoardList.TabIndex = 7
        Me.tab_ShipBoardList.Text = "船体部件"
        Me.tab_ShipBoardList.UseVisualStyleBackColor = True
        '
        'lbl_TipI01
        '
        Me.lbl_TipI01.ForeColor = System.Drawing.Color.Blue
        Me.lbl_TipI01.Location = New System.Drawing.Point(390, 81)
        Me.lbl_TipI01.Name = "lbl_TipI01"
        Me.lbl_TipI01.Size = New System.Drawing.Size(105, 146)
        Me.lbl_TipI01.TabIndex = 60
        Me.lbl_TipI01.Text = "修改前请备份游戏Date\hlg6*目录下的HlgShipPara.znd文件。"
        '
        'GroupBoxSBE
        '
        Me.GroupBoxSBE.Controls.Add(Me.num_SBETechnic5)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBETechnic4)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBETechnic3)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBETechnic2)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBETechnic1)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBEFormation)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBEEndure)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBECubage)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBEWeight)
        Me.GroupBoxSBE.Controls.Add(Me.num_SBEPrice)
        Me.GroupBoxSBE.Location = New System.Drawing.Point(220, 76)
        Me.GroupBoxSBE.Name = "GroupBoxSBE"
        Me.GroupBoxSBE.Size = New System.Drawing.Size(80, 347)
        Me.GroupBoxSBE.TabIndex = 59
        Me.GroupBoxSBE.TabStop = False
        Me.GroupBoxSBE.Text = "英国"
        '
        'num_SBETechnic5
        '
        Me.num_SBETechnic5.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBETechnic5.Location = New System.Drawing.Point(10, 314)
        Me.num_SBETechnic5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBETechnic5.Name = "num_SBETechnic5"
        Me.num_SBETechnic5.Size = New System.Drawing.Size(60, 20)
        Me.num_SBETechnic5.TabIndex = 29
        '
        'num_SBETechnic4
        '
        Me.num_SBETechnic4.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBETechnic4.Location = New System.Drawing.Point(10, 282)
        Me.num_SBETechnic4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBETechnic4.Name = "num_SBETechnic4"
        Me.num_SBETechnic4.Size = New System.Drawing.Size(60, 20)
        Me.num_SBETechnic4.TabIndex = 27
        '
        'num_SBETechnic3
        '
        Me.num_SBETechnic3.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBETechnic3.Location = New System.Drawing.Point(10, 249)
        Me.num_SBETechnic3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBETechnic3.Name = "num_SBETechnic3"
        Me.num_SBETechnic3.Size = New System.Drawing.Size(60, 20)
        Me.num_SBETechnic3.TabIndex = 26
        '
        'num_SBETechnic2
        '
        Me.num_SBETechnic2.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBETechnic2.Location = New System.Drawing.Point(10, 217)
        Me.num_SBETechnic2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBETechnic2.Name = "num_SBETechnic2"
        Me.num_SBETechnic2.Size = New System.Drawing.Size(60, 20)
        Me.num_SBETechnic2.TabIndex = 25
        '
        'num_SBETechnic1
        '
        Me.num_SBETechnic1.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBETechnic1.Location = New System.Drawing.Point(10, 184)
        Me.num_SBETechnic1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBETechnic1.Name = "num_SBETechnic1"
        Me.num_SBETechnic1.Size = New System.Drawing.Size(60, 20)
        Me.num_SBETechnic1.TabIndex = 24
        '
        'num_SBEFormation
        '
        Me.num_SBEFormation.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBEFormation.Location = New System.Drawing.Point(10, 152)
        Me.num_SBEFormation.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBEFormation.Name = "num_SBEFormation"
        Me.num_SBEFormation.Size = New System.Drawing.Size(60, 20)
        Me.num_SBEFormation.TabIndex = 9
        '
        'num_SBEEndure
        '
        Me.num_SBEEndure.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBEEndure.Location = New System.Drawing.Point(10, 119)
        Me.num_SBEEndure.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBEEndure.Name = "num_SBEEndure"
        Me.num_SBEEndure.Size = New System.Drawing.Size(60, 20)
        Me.num_SBEEndure.TabIndex = 7
        '
        'num_SBECubage
        '
        Me.num_SBECubage.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBECubage.Location = New System.Drawing.Point(10, 87)
        Me.num_SBECubage.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBECubage.Name = "num_SBECubage"
        Me.num_SBECubage.Size = New System.Drawing.Size(60, 20)
        Me.num_SBECubage.TabIndex = 6
        '
        'num_SBEWeight
        '
        Me.num_SBEWeight.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBEWeight.Location = New System.Drawing.Point(10, 54)
        Me.num_SBEWeight.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBEWeight.Name = "num_SBEWeight"
        Me.num_SBEWeight.Size = New System.Drawing.Size(60, 20)
        Me.num_SBEWeight.TabIndex = 5
        '
        'num_SBEPrice
        '
        Me.num_SBEPrice.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_SBEPrice.Location = New System.Drawing.Point(10, 22)
        Me.num_SBEPrice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_SBEPrice.Name = "num_SBEPrice"
        Me.num_SBEPrice.Size = New System.Drawing.Size(60, 20)
        Me.num_SBEPrice.TabIndex = 4
        '
        'GroupBoxSBA
        '
        Me.GroupBoxSBA.Controls.Add(Me.num_SBATechnic5)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBATechnic4)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBATechnic3)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBATechnic2)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBATechnic1)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBAFormation)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBAEndure)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBACubage)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBAWeight)
        Me.GroupBoxSBA.Controls.Add(Me.num_SBAPrice)
        Me.GroupBoxSBA.Location = New System.Drawing.Point(140, 76)
        Me.GroupBoxSBA.Name = "GroupBoxSBA"
        Me.GroupBoxSBA.Size = New System.Drawing.Size(80, 347)
        Me.GroupBoxSBA.TabIndex = 58
        Me.GroupBoxSBA.TabStop = False
        Me.GroupBoxSBA.Text = "美国"
        '
        'num_SBATechnic5
        '
        Me.num_SBATechnic5.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_SBATechnic5.Location = New System.Drawing.Point(10, 314)
        Me.num_SBATechnic5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SBATechnic5.Name = "num_SBATechnic5"
        Me.num_SBATechnic5.Size = New System.Drawing.Size(60, 20)
        Me.num_SBATechnic5.TabIndex = 29
        '
        'num_SBATechnic4
        '
        Me.num_SBATechnic4.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
    End Sub

End Class
