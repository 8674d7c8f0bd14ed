Partial Public Class WscTrainer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.num_V9.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V9.Name = "num_V9"
        Me.num_V9.Size = New System.Drawing.Size(70, 20)
        Me.num_V9.TabIndex = 39
        '
        'lbl_V9
        '
        Me.lbl_V9.Location = New System.Drawing.Point(10, 282)
        Me.lbl_V9.Name = "lbl_V9"
        Me.lbl_V9.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V9.TabIndex = 38
        Me.lbl_V9.Text = "要　　塞："
        Me.lbl_V9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_V8
        '
        Me.num_V8.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V8.Location = New System.Drawing.Point(80, 249)
        Me.num_V8.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V8.Name = "num_V8"
        Me.num_V8.Size = New System.Drawing.Size(70, 20)
        Me.num_V8.TabIndex = 37
        '
        'lbl_V8
        '
        Me.lbl_V8.Location = New System.Drawing.Point(10, 249)
        Me.lbl_V8.Name = "lbl_V8"
        Me.lbl_V8.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V8.TabIndex = 36
        Me.lbl_V8.Text = "超巨大舰："
        Me.lbl_V8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_V7
        '
        Me.num_V7.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_V7.Location = New System.Drawing.Point(80, 217)
        Me.num_V7.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num_V7.Name = "num_V7"
        Me.num_V7.Size = New System.Drawing.Size(70, 20)
        Me.num_V7.TabIndex = 35
        '
        'lbl_V7
        '
        Me.lbl_V7.Location = New System.Drawing.Point(10, 217)
        Me.lbl_V7.Name = "lbl_V7"
        Me.lbl_V7.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V7.TabIndex = 34
        Me.lbl_V7.Text = "潜水空母："
        Me.lbl_V7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_V6
        '
        Me.lbl_V6.Location = New System.Drawing.Point(10, 184)
        Me.lbl_V6.Name = "lbl_V6"
        Me.lbl_V6.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V6.TabIndex = 32
        Me.lbl_V6.Text = "潜 水 舰："
        Me.lbl_V6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_V5
        '
        Me.lbl_V5.Location = New System.Drawing.Point(10, 152)
        Me.lbl_V5.Name = "lbl_V5"
        Me.lbl_V5.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V5.TabIndex = 30
        Me.lbl_V5.Text = "驱 逐 舰："
        Me.lbl_V5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_V4
        '
        Me.lbl_V4.Location = New System.Drawing.Point(10, 119)
        Me.lbl_V4.Name = "lbl_V4"
        Me.lbl_V4.Size = New System.Drawing.Size(100, 25)
        Me.lbl_V4.TabIndex = 28
        Me.lbl_V4.Text = "巡 洋 舰："
        Me.lbl_V4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_GateStates
        '
        Me.lbl_GateStates.Location = New System.Drawing.Point(10, 265)
        Me.lbl_GateStates.Name = "lbl_GateStates"
        Me.lbl_GateStates.Size = New System.Drawing.Size(100, 25)
        Me.lbl_GateStates.TabIndex = 24
        Me.lbl_GateStates.Text = "关卡状态："
        Me.lbl_GateStates.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gb_BasicState
        '
        Me.gb_BasicState.Controls.Add(Me.chk_TechAll)
        Me.gb_BasicState.Controls.Add(Me.cmb_CurrentlyGate)
        Me.gb_BasicState.Controls.Add(Me.cmb_CurrentlyGateW2)
        Me.gb_BasicState.Controls.Add(Me.cmb_CurrentlyGateW3)
        Me.gb_BasicState.Controls.Add(Me.num_Budget)
        Me.gb_BasicState.Controls.Add(Me.num_Exploit)
        Me.gb_BasicState.Controls.Add(Me.lbl_Budget)
        Me.gb_BasicState.Controls.Add(Me.lbl_Exploit)
        Me.gb_BasicState.Controls.Add(Me.cmb_Polity)
        Me.gb_BasicState.Controls.Add(Me.lbl_Polity)
        Me.gb_BasicState.Controls.Add(Me.cmb_Nationality)
        Me.gb_BasicState.Controls.Add(Me.lbl_Nationality)
        Me.gb_BasicState.Controls.Add(Me.cmb_Difficulty)
        Me.gb_BasicState.Controls.Add(Me.lbl_Difficulty)
        Me.gb_BasicState.Controls.Add(Me.num_FormationValue)
        Me.gb_BasicState.Controls.Add(Me.lbl_FormationValue)
        Me.gb_BasicState.Controls.Add(Me.lbl_CurrentlyGate)
        Me.gb_BasicState.Controls.Add(Me.num_TechnicState3)
        Me.gb_BasicState.Controls.Add(Me.num_TechnicState1)
        Me.gb_BasicState.Controls.Add(Me.num_TechnicState2)
        Me.gb_BasicState.Controls.Add(Me.num_TechnicState4)
        Me.gb_BasicState.Controls.Add(Me.num_TechnicState5)
        Me.gb_BasicState.Controls.Add(Me.lbl_TechnicState4)
        Me.gb_BasicState.Controls.Add(Me.lbl_TechnicState3)
        Me.gb_BasicState.Controls.Add(Me.lbl_TechnicState1)
        Me.gb_BasicState.Controls.Add(Me.lbl_TechnicState2)
        Me.gb_BasicState.Controls.Add(Me.lbl_TechnicState5)
        Me.gb_BasicState.Controls.Add(Me.cmb_MilitaryRank)
        Me.gb_BasicState.Controls.Add(Me.lbl_MilitaryRank)
        Me.gb_BasicState.Location = New System.Drawing.Point(10, 11)
        Me.gb_BasicState.Name = "gb_BasicState"
        Me.gb_BasicState.Size = New System.Drawing.Size(280, 249)
        Me.gb_BasicState.TabIndex = 0
        Me.gb_BasicState.TabStop = False
        Me.gb_BasicState.Text = "基本状态"
        '
        'chk_TechAll
        '
        Me.chk_TechAll.Location = New System.Drawing.Point(190, 217)
        Me.chk_TechAll.Name = "chk_TechAll"
        Me.chk_TechAll.Size = New System.Drawing.Size(80, 21)
        Me.chk_TechAll.TabIndex = 26
        Me.chk_TechAll.Text = "全部技术"
        '
        'cmb_CurrentlyGate
        '
        Me.cmb_CurrentlyGate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_CurrentlyGate.Location = New System.Drawing.Point(70, 217)
        Me.cmb_CurrentlyGate.Name = "cmb_CurrentlyGate"
        Me.cmb_CurrentlyGate.Size = New System.Drawing.Size(110, 21)
        Me.cmb_CurrentlyGate.TabIndex = 13
        '
        'cmb_CurrentlyGateW2
        '
        Me.cmb_CurrentlyGateW2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_CurrentlyGateW2.Items.AddRange(New Object() {"二代关卡001", "二代关卡002", "二代关卡003", "二代关卡004", "二代关卡005", "二代关卡006", "二代关卡007", "二代关卡008", "二代关卡009", "二代关卡010", "二代关卡011", "二代关卡012", "二代关卡013", "二代关卡014", "二代关卡015", "二代关卡016", "二代关卡017", "二代关卡018", "二代关卡019", "二代关卡020", "二代关卡021", "二代关卡022", "二代关卡023", "二代关卡024", "二代关卡025", "二代关卡026", "二代关卡027", "二代关卡028", "二代关卡029", "二代关卡030", "二代关卡031", "二代关卡032", "二代关卡033", "二代关卡034", "二代关卡035", "二代关卡036", "二代关卡037", "二代关卡038", "二代关卡039", "二代关卡040", "二代关卡041", "二代关卡042", "二代关卡043", "二代关卡044", "二代关卡045", "二代关卡046", "二代关卡047", "二代关卡048", "二代关卡049", "二代关卡050", "二代关卡051", "二代关卡052", "二代关卡053", "二代关卡054", "二代关卡055", "二代关卡056", "二代关卡057", "二代关卡058", "二代关卡059", "二代关卡060", "二代关卡061", "二代关卡062", "二代关卡063", "二代关卡064", "二代关卡065", "二代关卡066", "二代关卡067", "二代关卡068", "二代关卡069", "二代关卡070", "二代关卡071", "二代关卡072", "二代关卡073", "二代关卡074", "二代关卡075", "二代关卡076", "二代关卡077", "二代关卡078", "二代关卡079", "二代关卡080", "二代关卡081", "二代关卡082", "二代关卡083", "二代关卡084", "二代关卡085", "二代关卡086", "二代关卡087", "二代关卡088", "二代关卡089", "二代关卡090", "二代关卡091", "二代关卡092", "二代关卡093", "二代关卡094", "二代关卡095", "二代关卡096", "二代关卡097", "二代关卡098", "二代关卡099", "二代关卡100", "二代关卡101", "二代关卡102", "二代关卡103", "二代关卡104", "二代关卡105", "二代关卡106", "二代关卡107", "二代关卡108", "二代关卡109", "二代关卡110", "二代关卡111", "二代关卡112", "二代关卡113", "二代关卡114", "二代关卡115", "二代关卡116", "二代关卡117", "二代关卡118", "二代关卡119", "二代关卡120", "二代关卡121", "二代关卡122", "二代关卡123", "二代关卡124", "二代关卡125", "二代关卡126", "二代关卡127", "二代关卡128", "二代关卡129", "二代关卡130", "二代关卡131", "二代关卡132", "二代关卡133", "二代关卡134"})
        Me.cmb_CurrentlyGateW2.Location = New System.Drawing.Point(70, 217)
        Me.cmb_CurrentlyGateW2.Name = "cmb_CurrentlyGateW2"
        Me.cmb_CurrentlyGateW2.Size = New System.Drawing.Size(110, 21)
        Me.cmb_CurrentlyGateW2.TabIndex = 27
        Me.cmb_CurrentlyGateW2.Visible = False
        '
        'cmb_CurrentlyGateW3
        '
        Me.cmb_CurrentlyGateW3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_CurrentlyGateW3.Items.AddRange(New Object() {"三代关卡001", "三代关卡002", "三代关卡003", "三代关卡004", "三代关卡005", "三代关卡006", "三代关卡007", "三代关卡008", "三代关卡009", "三代关卡010", "三代关卡011", "三代关卡012", "三代关卡013", "三代关卡014", "三代关卡015", "三代关卡016", "三代关卡017", "三代关卡018", "三代关卡019", "三代关卡020", "三代关卡021", "三代关卡022", "三代关卡023", "三代关卡024", "三代关卡025", "三代关卡026", "三代关卡027", "三代关卡028", "三代关卡029", "三代关卡030", "三代关卡031", "三代关卡032", "三代关卡033", "三代关卡034", "三代关卡035", "三代关卡036", "三代关卡037", "三代关卡038", "三代关卡039", "三代关卡040", "三代关卡041", "三代关卡042", "三代关卡043", "三代关卡044", "三代关卡045", "三代关卡046", "三代关卡047", "三代关卡048", "三代关卡049", "三代关卡050", "三代关卡051", "三代关卡052", "三代关卡053", "三代关卡054", "三代关卡055", "三代关卡056", "三代关卡057", "三代关卡058", "三代关卡059", "三代关卡060", "三代关卡061", "三代关卡062", "三代关卡063", "三代关卡064", "三代关卡065", "三代关卡066", "三代关卡067", "三代关卡068", "三代关卡069", "三代关卡070", "三代关卡071", "三代关卡072", "三代关卡073", "三代关卡074", "三代关卡075", "三代关卡076", "三代关卡077", "三代关卡078", "三代关卡079", "三代关卡080", "三代关卡081", "三代关卡082", "三代关卡083", "三代关卡084", "三代关卡085", "三代关卡086", "三代关卡087", "三代关卡088", "三代关卡089", "三代关卡090", "三代关卡091", "三代关卡092", "三代关卡093", "三代关卡094", "三代关卡095", "三代关卡096", "三代关卡097", "三代关卡098", "三代关卡099", "三代关卡100", "三代关卡101", "三代关卡102", "三代关卡103", "三代关卡104", "三代关卡105", "三代关卡106", "三代关卡107", "三代关卡108", "三代关卡109", "三代关卡110", "三代关卡111", "三代关卡112", "三代关卡113", "三代关卡114", "三代关卡115", "三代关卡116", "三代关卡117", "三代关卡118", "三代关卡119", "三代关卡120", "三代关卡121", "三代关卡122", "三代关卡123", "三代关卡124", "三代关卡125", "三代关卡126", "三代关卡127", "三代关卡128", "三代关卡129", "三代关卡130", "三代关卡131", "三代关卡132", "三代关卡133", "三代关卡134"})
        Me.cmb_CurrentlyGateW3.Location = New System.Drawing.Point(70, 217)
        Me.cmb_CurrentlyGateW3.Name = "cmb_CurrentlyGateW3"
        Me.cmb_CurrentlyGateW3.Size = New System.Drawing.Size(110, 21)
        Me.cmb_CurrentlyGateW3.TabIndex = 28
        Me.cmb_CurrentlyGateW3.Visible = False
        '
        'num_Budget
        '
        Me.num_Budget.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_Budget.Location = New System.Drawing.Point(70, 184)
        Me.num_Budget.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_Budget.Name = "num_Budget"
        Me.num_Budget.Size = New System.Drawing.Size(70, 20)
        Me.num_Budget.TabIndex = 11
        '
        'num_Exploit
        '
        Me.num_Exploit.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_Exploit.Location = New System.Drawing.Point(70, 152)
        Me.num_Exploit.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_Exploit.Name = "num_Exploit"
        Me.num_Exploit.Size = New System.Drawing.Size(70, 20)
        Me.num_Exploit.TabIndex = 9
        '
        'lbl_Budget
        '
        Me.lbl_Budget.Location = New System.Drawing.Point(10, 184)
        Me.lbl_Budget.Name = "lbl_Budget"
        Me.lbl_Budget.Size = New System.Drawing.Size(100, 25)
        Me.lbl_Budget.TabIndex = 10
        Me.lbl_Budget.Text = "预　　算："
        Me.lbl_Budget.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Exploit
        '
        Me.lbl_Exploit.Location = New System.Drawing.Point(10, 152)
        Me.lbl_Exploit.Name = "lbl_Exploit"
        Me.lbl_Exploit.Size = New System.Drawing.Size(100, 25)
        Me.lbl_Exploit.TabIndex = 8
        Me.lbl_Exploit.Text = "功　　勋："
        Me.lbl_Exploit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_Polity
        '
        Me.cmb_Polity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Polity.Items.AddRange(New Object() {"民主制", "君主制", "共和制", "独裁制"})
        Me.cmb_Polity.Location = New System.Drawing.Point(70, 87)
        Me.cmb_Polity.Name = "cmb_Polity"
        Me.cmb_Polity.Size = New System.Drawing.Size(70, 21)
        Me.cmb_Polity.TabIndex = 5
        '
        'lbl_Polity
        '
        Me.lbl_Polity.Location = New System.Drawing.Point(10, 87)
        Me.lbl_Polity.Name = "lbl_Polity"
        Me.lbl_Polity.Size = New System.Drawing.Size(100, 25)
        Me.lbl_Polity.TabIndex = 4
        Me.lbl_Polity.Text = "政　　体："
        Me.lbl_Polity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_Nationality
        '
        Me.cmb_Nationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Nationality.Items.AddRange(New Object() {"日本", "美国", "英国", "德国"})
        Me.cmb_Nationality.Location = New System.Drawing.Point(70, 54)
        Me.cmb_Nationality.Name = "cmb_Nationality"
        Me.cmb_Nationality.Size = New System.Drawing.Size(70, 21)
        Me.cmb_Nationality.TabIndex = 3
        '
        'lbl_Nationality
        '
        Me.lbl_Nationality.Location = New System.Drawing.Point(10, 54)
        Me.lbl_Nationality.Name = "lbl_Nationality"
        Me.lbl_Nationality.Size = New System.Drawing.Size(100, 25)
        Me.lbl_Nationality.TabIndex = 2
        Me.lbl_Nationality.Text = "国　　籍："
        Me.lbl_Nationality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_Difficulty
        '
        Me.cmb_Difficulty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Difficulty.Items.AddRange(New Object() {"简单", "普通", "困难", "极难"})
        Me.cmb_Difficulty.Location = New System.Drawing.Point(70, 22)
        Me.cmb_Difficulty.Name = "cmb_Difficulty"
        Me.cmb_Difficulty.Size = New System.Drawing.Size(70, 21)
        Me.cmb_Difficulty.TabIndex = 1
        '
        'lbl_Difficulty
        '
        Me.lbl_Difficulty.Location = New System.Drawing.Point(10, 22)
        Me.lbl_Difficulty.Name = "lbl_Difficulty"
        Me.lbl_Difficulty.Size = New System.Drawing.Size(100, 25)
        Me.lbl_Difficulty.TabIndex = 0
        Me.lbl_Difficulty.Text = "难 易 度："
        Me.lbl_Difficulty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_FormationValue
        '
        Me.num_FormationValue.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_FormationValue.Location = New System.Drawing.Point(200, 22)
        Me.num_FormationValue.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_FormationValue.Name = "num_FormationValue"
        Me.num_FormationValue.Size = New System.Drawing.Size(70, 20)
        Me.num_FormationValue.TabIndex = 15
        '
        'lbl_FormationValue
        '
        Me.lbl_FormationValue.Location = New System.Drawing.Point(150, 22)
        Me.lbl_FormationValue.Name = "lbl_FormationValue"
        Me.lbl_FormationValue.Size = New System.Drawing.Size(50, 25)
        Me.lbl_FormationValue.TabIndex = 14
        Me.lbl_FormationValue.Text = "编成值："
        Me.lbl_FormationValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_CurrentlyGate
        '
        Me.lbl_CurrentlyGate.Location = New System.Drawing.Point(10, 217)
        Me.lbl_CurrentlyGate.Name = "lbl_CurrentlyGate"
        Me.lbl_CurrentlyGate.Size = New System.Drawing.Size(100, 25)
        Me.lbl_CurrentlyGate.TabIndex = 12
        Me.lbl_CurrentlyGate.Text = "当前关卡："
        Me.lbl_CurrentlyGate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_TechnicState3
        '
        Me.num_TechnicState3.Location = New System.Drawing.Point(200, 119)
        Me.num_TechnicState3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_TechnicState3.Name = "num_TechnicState3"
        Me.num_TechnicState3.Size = New System.Drawing.Size(70, 20)
        Me.num_TechnicState3.TabIndex = 21
        '
        'num_TechnicState1
        '
        Me.num_TechnicState1.Location = New System.Drawing.Point(200, 54)
        Me.num_TechnicState1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_TechnicState1.Name = "num_TechnicState1"
        Me.num_TechnicState1.Size = New System.Drawing.Size(70, 20)
        Me.num_TechnicState1.TabIndex = 17
        '
        'num_TechnicState2
        '
        Me.num_TechnicState2.Location = New System.Drawing.Point(200, 87)
        Me.num_TechnicState2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_TechnicState2.Name = "num_TechnicState2"
        Me.num_TechnicState2.Size = New System.Drawing.Size(70, 20)
        Me.num_TechnicState2.TabIndex = 19
        '
        'num_TechnicState4
        '
        Me.num_TechnicState4.Location = New System.Drawing.Point(200, 152)
        Me.num_TechnicState4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_TechnicState4.Name = "num_TechnicState4"
        Me.num_TechnicState4.Size = New System.Drawing.Size(70, 20)
        Me.num_TechnicState4.TabIndex = 23
        '
        'num_TechnicState5
        '
        Me.num_TechnicState5.Location = New System.Drawing.Point(200, 184)
        Me.num_TechnicState5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_TechnicState5.Name = "num_TechnicState5"
        Me.num_TechnicState5.Size = New System.Drawing.Size(70, 20)
        Me.num_TechnicState5.TabIndex = 25
        '
        'lbl_TechnicState4
        '
        Me.lbl_TechnicState4.Location = New System.Drawing.Point(150, 152)
        Me.lbl_TechnicState4.Name = "lbl_TechnicState4"
        Me.lbl_TechnicState4.Size = New System.Drawing.Size(50, 25)
        Me.lbl_TechnicState4.TabIndex = 22
        Me.lbl_TechnicState4.Text = "兵器："
        Me.lbl_TechnicState4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TechnicState3
        '
        Me.lbl_TechnicState3.Location = New System.Drawing.Point(150, 119)
        Me.lbl_TechnicState3.Name = "lbl_TechnicState3"
        Me.lbl_TechnicState3.Size = New System.Drawing.Size(50, 25)
        Me.lbl_TechnicState3.TabIndex = 20
        Me.lbl_TechnicState3.Text = "钢材："
        Me.lbl_TechnicState3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TechnicState1
        '
        Me.lbl_TechnicState1.Location = New System.Drawing.Point(150, 54)
        Me.lbl_TechnicState1.Name = "lbl_TechnicState1"
        Me.lbl_TechnicState1.Size = New System.Drawing.Size(50, 25)
        Me.lbl_TechnicState1.TabIndex = 16
        Me.lbl_TechnicState1.Text = "航空："
        Me.lbl_TechnicState1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TechnicState2
        '
        Me.lbl_TechnicState2.Location = New System.Drawing.Point(150, 87)
        Me.lbl_TechnicState2.Name = "lbl_TechnicState2"
        Me.lbl_TechnicState2.Size = New System.Drawing.Size(50, 25)
        Me.lbl_TechnicState2.TabIndex = 18
        Me.lbl_TechnicState2.Text = "机关："
        Me.lbl_TechnicState2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TechnicState5
        '
        Me.lbl_TechnicState5.Location = New System.Drawing.Point(150, 184)
        Me.lbl_TechnicState5.Name = "lbl_TechnicState5"
        Me.lbl_TechnicState5.Size = New System.Drawing.Size(50, 25)
        Me.lbl_TechnicState5.TabIndex = 24
        Me.lbl_TechnicState5.Text = "电气："
        Me.lbl_TechnicState5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_MilitaryRank
        '
        Me.cmb_MilitaryRank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_MilitaryRank.Items.AddRange(New Object() {"少尉", "中尉", "大尉", "少佐", "中佐", "大佐", "少将", "中将", "大将", "元帅"})
        Me.cmb_MilitaryRank.Location = New System.Drawing.Point(70, 119)
        Me.cmb_MilitaryRank.Name = "cmb_MilitaryRank"
        Me.cmb_MilitaryRank.Size = New System.Drawing.Size(70, 21)
        Me.cmb_MilitaryRank.TabIndex = 7
        '
        'lbl_MilitaryRank
        '
        Me.lbl_MilitaryRank.Location = New System.Drawing.Point(10, 119)
        Me.lbl_MilitaryRank.Name = "lbl_MilitaryRank"
        Me.lbl_MilitaryRank.Size = New System.Drawing.Size(100, 25)
        Me.lbl_MilitaryRank.TabIndex = 6
        Me.lbl_MilitaryRank.Text = "军　　衔："
        Me.lbl_MilitaryRank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TipA01
        '
        Me.lbl_TipA01.ForeColor = System.Drawing.Color.Blue
        Me.lbl_TipA01.Location = New System.Drawing.Point(310, 440)
        Me.lbl_TipA01.Name = "lbl_TipA01"
        Me.lbl_TipA01.Size = New System.Drawing.Size(180, 45)
        Me.lbl_TipA01.TabIndex = 53
        Me.lbl_TipA01.Text = "修改前请备份存档文件（*.mi），修改后点击菜单中的""保存""。"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'tab_PrimaryShip
        '
        Me.tab_PrimaryShip.Controls.Add(Me.GroupBox_O3)
        Me.tab_PrimaryShip.Controls.Add(Me.GroupBox_O4)
        Me.tab_PrimaryShip.Controls.Add(Me.GroupBox_O1)
        Me.tab_PrimaryShip.Controls.Add(Me.GroupBox_O2)
        Me.tab_PrimaryShip.Enabled = False
        Me.tab_PrimaryShip.Location = New System.Drawing.Point(4, 40)
        Me.tab_PrimaryShip.Name = "tab_PrimaryShip"
        Me.tab_PrimaryShip.Size = New System.Drawing.Size(507, 498)
        Me.tab_PrimaryShip.TabIndex = 1
        Me.tab_PrimaryShip.Text = "基本船"
        Me.tab_PrimaryShip.UseVisualStyleBackColor = True
        '
        'GroupBox_O3
        '
        Me.GroupBox_O3.Controls.Add(Me.cmb_WeaponClass)
        Me.GroupBox_O3.Controls.Add(Me.num_WeaponAmmo)
        Me.GroupBox_O3.Controls.Add(Me.num_WeaponShoot)
        Me.GroupBox_O3.Controls.Add(Me.btn_WeaponSave)
        Me.GroupBox_O3.Controls.Add(Me.lbl_WeaponAmmo)
        Me.GroupBox_O3.Controls.Add(Me.lbl_WeaponShoot)
        Me.GroupBox_O3.Controls.Add(Me.lbl_WeaponClass)
        Me.GroupBox_O3.Controls.Add(Me.cmb_WeaponID)
        Me.GroupBox_O3.Controls.Add(Me.lbl_WeaponNum)
        Me.GroupBox_O3.Controls.Add(Me.cmb_WeaponClassW3)
        Me.GroupBox_O3.Controls.Add(Me.cmb_WeaponClassW2)
        Me.GroupBox_O3.Location = New System.Drawing.Point(300, 11)
        Me.GroupBox_O3.Name = "GroupBox_O3"
        Me.GroupBox_O3.Size = New System.Drawing.Size(195, 185)
        Me.GroupBox_O3.TabIndex = 2
        Me.GroupBox_O3.TabStop = False
        Me.GroupBox_O3.Text = "武器装备"
        '
        'cmb_WeaponClass
        '
        Me.cmb_WeaponClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_WeaponClass.Location = New System.Drawing.Point(70, 54)
        Me.cmb_WeaponClass.Name = "cmb_WeaponClass"
        Me.cmb_WeaponClass.Size = New System.Drawing.Size(115, 21)
        Me.cmb_WeaponClass.TabIndex = 3
        '
        'num_WeaponAmmo
        '
        Me.num_WeaponAmmo.Location = New System.Drawing.Point(70, 87)
        Me.num_WeaponAmmo.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WeaponAmmo.Name = "num_WeaponAmmo"
        Me.num_WeaponAmmo.Size = New System.Drawing.Size(70, 20)
        Me.num_WeaponAmmo.TabIndex = 5
        '
        'num_WeaponShoot
        '
        Me.num_WeaponShoot.Location = New System.Drawing.Point(70, 119)
        Me.num_WeaponShoot.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_WeaponShoot.Name = "num_WeaponShoot"
        Me.num_WeaponShoot.Size = New System.Drawing.Size(70, 20)
        Me.num_WeaponShoot.TabIndex = 7
        '
        'btn_WeaponSave
        '
        Me.btn_WeaponSave.Location = New System.Drawing.Point(105, 150)
        Me.btn_WeaponSave.Name = "btn_WeaponSave"
        Me.btn_WeaponSave.Size = New System.Drawing.Size(80, 25)
        Me.btn_WeaponSave.TabIndex = 8
        Me.btn_WeaponSave.Text = "保存"
        '
        'lbl_WeaponAmmo
        '
        Me.lbl_WeaponAmmo.Location = New System.Drawing.Point(10, 87)
        Me.lbl_WeaponAmmo.Name = "lbl_WeaponAmmo"
        Me.lbl_WeaponAmmo.Size = New System.Drawing.Size(100, 25)
        Me.lbl_WeaponAmmo.TabIndex = 4
        Me.lbl_WeaponAmmo.Text = "弹 药 数："
        Me.lbl_WeaponAmmo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WeaponShoot
        '
        Me.lbl_WeaponShoot.Location = New System.Drawing.Point(10, 119)
        Me.lbl_WeaponShoot.Name = "lbl_WeaponShoot"
        Me.lbl_WeaponShoot.Size = New System.Drawing.Size(100, 25)
        Me.lbl_WeaponShoot.TabIndex = 6
        Me.lbl_WeaponShoot.Text = "射击次数："
        Me.lbl_WeaponShoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WeaponClass
        '
        Me.lbl_WeaponClass.Location = New System.Drawing.Point(10, 54)
        Me.lbl_WeaponClass.Name = "lbl_WeaponClass"
        Me.lbl_WeaponClass.Size = New System.Drawing.Size(100, 25)
        Me.lbl_WeaponClass.TabIndex = 2
        Me.lbl_WeaponClass.Text = "武器类型："
        Me.lbl_WeaponClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_WeaponID
        '
        Me.cmb_WeaponID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_WeaponID.Items.AddRange(New Object() {"武器槽01", "武器槽02", "武器槽03", "武器槽04", "武器槽05", "武器槽06", "武器槽07", "武器槽08", "武器槽09", "武器槽10", "武器槽11", "武器槽12", "武器槽13", "武器槽14", "武器槽15", "武器槽16", "武器槽17", "武器槽18", "武器槽19", "武器槽20"})
        Me.cmb_WeaponID.Location = New System.Drawing.Point(70, 22)
        Me.cmb_WeaponID.Name = "cmb_WeaponID"
        Me.cmb_WeaponID.Size = New System.Drawing.Size(115, 21)
        Me.cmb_WeaponID.TabIndex = 1
        '
        'lbl_WeaponNum
        '
        Me.lbl_WeaponNum.Location = New System.Drawing.Point(10, 22)
        Me.lbl_WeaponNum.Name = "lbl_WeaponNum"
        Me.lbl_WeaponNum.Size = New System.Drawing.Size(100, 25)
        Me.lbl_WeaponNum.TabIndex = 0
        Me.lbl_WeaponNum.Text = "武器槽位："
        Me.lbl_WeaponNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_WeaponClassW3
        '
        Me.cmb_WeaponClassW3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_WeaponClassW3.Location = New System.Drawing.Point(70, 54)
        Me.cmb_WeaponClassW3.Name = "cmb_WeaponClassW3"
        Me.cmb_WeaponClassW3.Size = New System.Drawing.Size(115, 21)
        Me.cmb_WeaponClassW3.TabIndex = 10
        Me.cmb_WeaponClassW3.Visible = False
        '
        'cmb_WeaponClassW2
        '
        Me.cmb_WeaponClassW2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_WeaponClassW2.Location = New System.Drawing.Point(70, 54)
        Me.cmb_WeaponClassW2.Name = "cmb_WeaponClassW2"
        Me.cmb_WeaponClassW2.Size = New System.Drawing.Size(115, 21)
        Me.cmb_WeaponClassW2.TabIndex = 9
        Me.cmb_WeaponClassW2.Visible = False
        '
        'GroupBox_O4
        '
        Me.GroupBox_O4.Controls.Add(Me.chk_AssistSetAll)
        Me.GroupBox_O4.Controls.Add(Me.chk_AssistSet4)
        Me.GroupBox_O4.Controls.Add(Me.chk_AssistSet3)
        Me.GroupBox_O4.Controls.Add(Me.chk_AssistSet2)
        Me.GroupBox_O4.Controls.Add(Me.chk_AssistSet1)
        Me.GroupBox_O4.Controls.Add(Me.num_AssistSetAll)
        Me.GroupBox_O4.Controls.Add(Me.num_AssistSet)
        Me.GroupBox_O4.Controls.Add(Me.lbl_AssistSet)
        Me.GroupBox_O4.Controls.Add(Me.btn_AssistSetSave)
        Me.GroupBox_O4.Controls.Add(Me.chklst_AssistUser)
        Me.GroupBox_O4.Controls.Add(Me.lbl_AssistSetAll)
        Me.GroupBox_O4.Location = New System.Drawing.Point(300, 201)
        Me.GroupBox_O4.Name = "GroupBox_O4"
        Me.GroupBox_O4.Size = New System.Drawing.Size(195, 287)
        Me.GroupBox_O4.TabIndex = 3
        Me.GroupBox_O4.TabStop = False
        Me.GroupBox_O4.Text = "辅助装置"
        '
        'chk_AssistSetAll
        '
        Me.chk_AssistSetAll.Location = New System.Drawing.Point(10, 200)
        Me.chk_AssistSetAll.Name = "chk_AssistSetAll"
        Me.chk_AssistSetAll.Size = New System.Drawing.Size(100, 20)
        Me.chk_AssistSetAll.TabIndex = 7
        Me.chk_AssistSetAll.Text = "全部设置"
        '
        'chk_AssistSet4
        '
        Me.chk_AssistSet4.Location = New System.Drawing.Point(100, 46)
        Me.chk_AssistSet4.Name = "chk_AssistSet4"
        Me.chk_AssistSet4.Size = New System.Drawing.Size(85, 20)
        Me.chk_AssistSet4.TabIndex = 3
        Me.chk_AssistSet4.Text = "设定四"
        '
        'chk_AssistSet3
        '
        Me.chk_AssistSet3.Location = New System.Drawing.Point(10, 46)
        Me.chk_AssistSet3.Name = "chk_AssistSet3"
        Me.chk_AssistSet3.Size = New System.Drawing.Size(85, 20)
        Me.chk_AssistSet3.TabIndex = 2
        Me.chk_AssistSet3.Text = "设定三"
        '
        'chk_AssistSet2
        '
        Me.chk_AssistSet2.Location = New System.Drawing.Point(100, 22)
        Me.chk_AssistSet2.Name = "chk_AssistSet2"
        Me.chk_AssistSet2.Size = New System.Drawing.Size(85, 20)
        Me.chk_AssistSet2.TabIndex = 1
        Me.chk_AssistSet2.Text = "设定二"
        '
        'chk_AssistSet1
        '
        Me.chk_AssistSet1.Location = New System.Drawing.Point(10, 22)
        Me.chk_AssistSet1.Name = "chk_AssistSet1"
        Me.chk_AssistSet1.Size = New System.Drawing.Size(85, 20)
        Me.chk_AssistSet1.TabIndex = 0
        Me.chk_AssistSet1.Text = "设定一"
        '
        'num_AssistSetAll
        '
        Me.num_AssistSetAll.Location = New System.Drawing.Point(80, 226)
        Me.num_AssistSetAll.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_AssistSetAll.Name = "num_AssistSetAll"
        Me.num_AssistSetAll.Size = New System.Drawing.Size(70, 20)
        Me.num_AssistSetAll.TabIndex = 9
        '
        'num_AssistSet
        '
        Me.num_AssistSet.Location = New System.Drawing.Point(80, 174)
        Me.num_AssistSet.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_AssistSet.Name = "num_AssistSet"
        Me.num_AssistSet.Size = New System.Drawing.Size(70, 20)
        Me.num_AssistSet.TabIndex = 6
        '
        'lbl_AssistSet
        '
        Me.lbl_AssistSet.Location = New System.Drawing.Point(10, 174)
        Me.lbl_AssistSet.Name = "lbl_AssistSet"
        Me.lbl_AssistSet.Size = New System.Drawing.Size(100, 25)
        Me.lbl_AssistSet.TabIndex = 5
        Me.lbl_AssistSet.Text = "装置数量："
        Me.lbl_AssistSet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_AssistSetSave
        '
        Me.btn_AssistSetSave.Location = New System.Drawing.Point(105, 254)
        Me.btn_AssistSetSave.Name = "btn_AssistSetSave"
        Me.btn_AssistSetSave.Size = New System.Drawing.Size(80, 25)
        Me.btn_AssistSetSave.TabIndex = 10
        Me.btn_AssistSetSave.Text = "保存"
        '
        'chklst_AssistUser
        '
        Me.chklst_AssistUser.CheckOnClick = False
        Me.chklst_AssistUser.Items.AddRange(New Object() {"辅助装置01", "辅助装置02", "辅助装置03", "辅助装置04", "辅助装置05", "辅助装置06", "辅助装置07", "辅助装置08", "辅助装置09", "辅助装置10", "辅助装置11", "辅助装置12", "辅助装置13", "辅助装置14", "辅助装置15", "辅助装置16", "辅助装置17", "辅助装置18", "辅助装置19", "辅助装置20", "辅助装置21", "辅助装置22", "辅助装置23", "辅助装置24"})
        Me.chklst_AssistUser.Location = New System.Drawing.Point(10, 72)
        Me.chklst_AssistUser.Name = "chklst_AssistUser"
        Me.chklst_AssistUser.Size = New System.Drawing.Size(175, 94)
        Me.chklst_AssistUser.TabIndex = 4
        '
        'lbl_AssistSetAll
        '
        Me.lbl_AssistSetAll.Location = New System.Drawing.Point(10, 226)
        Me.lbl_AssistSetAll.Name = "lbl_AssistSetAll"
        Me.lbl_AssistSetAll.Size = New System.Drawing.Size(100, 25)
        Me.lbl_AssistSetAll.TabIndex = 8
        Me.lbl_AssistSetAll.Text = "统一数量："
        Me.lbl_AssistSetAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_O1
        '
        Me.GroupBox_O1.Controls.Add(Me.cmb_ShipLevel)
        Me.GroupBox_O1.Controls.Add(Me.cmb_ShipClass)
        Me.GroupBox_O1.Controls.Add(Me.cmb_ShipNationality)
        Me.GroupBox_O1.Controls.Add(Me.cmb_PShipID)
        Me.GroupBox_O1.Controls.Add(Me.lbl_ShipLevel)
        Me.GroupBox_O1.Controls.Add(Me.cmb_PShipIDW2)
        Me.GroupBox_O1.Controls.Add(Me.lbl_ShipClass)
        Me.GroupBox_O1.Controls.Add(Me.cmb_PShipIDW3)
        Me.GroupBox_O1.Controls.Add(Me.lbl_PrimaryShipNum)
        Me.GroupBox_O1.Controls.Add(Me.lbl_ShipNationality)
        Me.GroupBox_O1.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox_O1.Name = "GroupBox_O1"
        Me.GroupBox_O1.Size = New System.Drawing.Size(280, 119)
        Me.GroupBox_O1.TabIndex = 0
        Me.GroupBox_O1.TabStop = False
        Me.GroupBox_O1.Text = "舰船选择"
        '
        'cmb_ShipLevel
        '
        Me.cmb_ShipLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ShipLevel.Location = New System.Drawing.Point(70, 87)
        Me.cmb_ShipLevel.Name = "cmb_ShipLevel"
        Me.cmb_ShipLevel.Size = New System.Drawing.Size(130, 21)
        Me.cmb_ShipLevel.TabIndex = 7
        '
        'cmb_ShipClass
        '
        Me.cmb_ShipClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ShipClass.Items.AddRange(New Object() {"航空母舰", "战舰", "航空战舰", "巡洋舰", "驱逐舰", "潜水舰", "潜水航空母舰", "超巨大舰"})
        Me.cmb_ShipClass.Location = New System.Drawing.Point(175, 54)
        Me.cmb_ShipClass.Name = "cmb_ShipClass"
        Me.cmb_ShipClass.Size = New System.Drawing.Size(95, 21)
        Me.cmb_ShipClass.TabIndex = 5
        '
        'cmb_ShipNationality
        '
        Me.cmb_ShipNationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ShipNationality.Items.AddRange(New Object() {"日本", "美国", "英国", "德国"})
        Me.cmb_ShipNationality.Location = New System.Drawing.Point(70, 54)
        Me.cmb_ShipNationality.Name = "cmb_ShipNationality"
        Me.cmb_ShipNationality.Size = New System.Drawing.Size(60, 21)
        Me.cmb_ShipNationality.TabIndex = 3
        '
        'cmb_PShipID
        '
        Me.cmb_PShipID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_PShipID.Location = New System.Drawing.Point(70, 22)
        Me.cmb_PShipID.Name = "cmb_PShipID"
        Me.cmb_PShipID.Size = New System.Drawing.Size(120, 21)
        Me.cmb_PShipID.TabIndex = 1
        '
        'lbl_ShipLevel
        '
        Me.lbl_ShipLevel.Location = New System.Drawing.Point(10, 87)
        Me.lbl_ShipLevel.Name = "lbl_ShipLevel"
        Me.lbl_ShipLevel.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ShipLevel.TabIndex = 6
        Me.lbl_ShipLevel.Text = "舰船等级："
        Me.lbl_ShipLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_PShipIDW2
        '
        Me.cmb_PShipIDW2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_PShipIDW2.Items.AddRange(New Object() {"二代主舰01", "二代主舰02", "二代主舰03", "二代主舰04", "二代主舰05", "二代主舰06", "二代主舰07", "二代主舰08", "二代主舰09", "二代主舰10", "二代主舰11", "二代主舰12"})
        Me.cmb_PShipIDW2.Location = New System.Drawing.Point(70, 22)
        Me.cmb_PShipIDW2.Name = "cmb_PShipIDW2"
        Me.cmb_PShipIDW2.Size = New System.Drawing.Size(120, 21)
        Me.cmb_PShipIDW2.TabIndex = 8
        Me.cmb_PShipIDW2.Visible = False
        '
        'lbl_ShipClass
        '
        Me.lbl_ShipClass.Location = New System.Drawing.Point(140, 54)
        Me.lbl_ShipClass.Name = "lbl_ShipClass"
        Me.lbl_ShipClass.Size = New System.Drawing.Size(40, 25)
        Me.lbl_ShipClass.TabIndex = 4
        Me.lbl_ShipClass.Text = "舰种："
        Me.lbl_ShipClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_PShipIDW3
        '
        Me.cmb_PShipIDW3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_PShipIDW3.Items.AddRange(New Object() {"三代主舰01", "三代主舰02", "三代主舰03", "三代主舰04", "三代主舰05", "三代主舰06", "三代主舰07", "三代主舰08", "三代主舰09", "三代主舰10", "三代主舰11", "三代主舰12"})
        Me.cmb_PShipIDW3.Location = New System.Drawing.Point(70, 22)
        Me.cmb_PShipIDW3.Name = "cmb_PShipIDW3"
        Me.cmb_PShipIDW3.Size = New System.Drawing.Size(120, 21)
        Me.cmb_PShipIDW3.TabIndex = 9
        Me.cmb_PShipIDW3.Visible = False
        '
        'lbl_PrimaryShipNum
        '
        Me.lbl_PrimaryShipNum.Location = New System.Drawing.Point(10, 22)
        Me.lbl_PrimaryShipNum.Name = "lbl_PrimaryShipNum"
        Me.lbl_PrimaryShipNum.Size = New System.Drawing.Size(100, 25)
        Me.lbl_PrimaryShipNum.TabIndex = 0
        Me.lbl_PrimaryShipNum.Text = "主舰编号："
        Me.lbl_PrimaryShipNum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ShipNationality
        '
        Me.lbl_ShipNationality.Location = New System.Drawing.Point(10, 54)
        Me.lbl_ShipNationality.Name = "lbl_ShipNationality"
        Me.lbl_ShipNationality.Size = New System.Drawing.Size(60, 25)
        Me.lbl_ShipNationality.TabIndex = 2
        Me.lbl_ShipNationality.Text = "国　　籍："
        Me.lbl_ShipNationality.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_O2
        '
        Me.GroupBox_O2.Controls.Add(Me.num_PWDShipSpeed)
        Me.GroupBox_O2.Controls.Add(Me.lbl_PWDShipSpeed)
        Me.GroupBox_O2.Controls.Add(Me.num_PWDSailTime)
        Me.GroupBox_O2.Controls.Add(Me.lbl_PWDSailTime)
        Me.GroupBox_O2.Controls.Add(Me.num_PSWaterDown)
        Me.GroupBox_O2.Controls.Add(Me.lbl_WaterDown)
        Me.GroupBox_O2.Controls.Add(Me.num_PSWaterUp)
        Me.GroupBox_O2.Controls.Add(Me.lbl_WaterUp)
        Me.GroupBox_O2.Controls.Add(Me.num_PSLead)
        Me.GroupBox_O2.Controls.Add(Me.lbl_Lead)
        Me.GroupBox_O2.Controls.Add(Me.num_SideRecovery)
        Me.GroupBox_O2.Controls.Add(Me.num_TakeOffTime)
        Me.GroupBox_O2.Controls.Add(Me.num_ShipDock)
        Me.GroupBox_O2.Controls.Add(Me.num_PWUShipSpeed)
        Me.GroupBox_O2.Controls.Add(Me.num_DeckRecovery)
        Me.GroupBox_O2.Controls.Add(Me.lbl_PSWeight)
        Me.GroupBox_O2.Controls.Add(Me.lbl_PSTWeight)
        Me.GroupBox_O2.Controls.Add(Me.lbl_ShipDock)
        Me.GroupBox_O2.Controls.Add(Me.lbl_TakeOffTime)
        Me.GroupBox_O2.Controls.Add(Me.lbl_DeckRecovery)
        Me.GroupBox_O2.Controls.Add(Me.lbl_PWUShipSpeed)
        Me.GroupBox_O2.Controls.Add(Me.lbl_SideRecovery)
        Me.GroupBox_O2.Controls.Add(Me.num_PWUSailTime)
        Me.GroupBox_O2.Controls.Add(Me.num_ShipEndure)
        Me.GroupBox_O2.Controls.Add(Me.lbl_PSEngine)
        Me.GroupBox_O2.Controls.Add(Me.lbl_ShipEndure)
        Me.GroupBox_O2.Controls.Add(Me.lbl_PWUSailTime)
        Me.GroupBox_O2.Location = New System.Drawing.Point(10, 135)
        Me.GroupBox_O2.Name = "GroupBox_O2"
        Me.GroupBox_O2.Size = New System.Drawing.Size(280, 282)
        Me.GroupBox_O2.TabIndex = 1
        Me.GroupBox_O2.TabStop = False
        Me.GroupBox_O2.Text = "舰船属性"
        '
        'num_PWDShipSpeed
        '
        Me.num_PWDShipSpeed.Location = New System.Drawing.Point(210, 54)
        Me.num_PWDShipSpeed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_PWDShipSpeed.Name = "num_PWDShipSpeed"
        Me.num_PWDShipSpeed.Size = New System.Drawing.Size(60, 20)
        Me.num_PWDShipSpeed.TabIndex = 7
        '
        'lbl_PWDShipSpeed
        '
        Me.lbl_PWDShipSpeed.Location = New System.Drawing.Point(150, 54)
        Me.lbl_PWDShipSpeed.Name = "lbl_PWDShipSpeed"
        Me.lbl_PWDShipSpeed.Size = New System.Drawing.Size(100, 25)
        Me.lbl_PWDShipSpeed.TabIndex = 6
        Me.lbl_PWDShipSpeed.Text = "水下速度："
        Me.lbl_PWDShipSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_PWDSailTime
        '
        Me.num_PWDSailTime.Location = New System.Drawing.Point(210, 87)
        Me.num_PWDSailTime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_PWDSailTime.Name = "num_PWDSailTime"
        Me.num_PWDSailTime.Size = New System.Drawing.Size(60, 20)
        Me.num_PWDSailTime.TabIndex = 11
        '
        'lbl_PWDSailTime
        '
        Me.lbl_PWDSailTime.Location = New System.Drawing.Point(150, 87)
        Me.lbl_PWDSailTime.Name = "lbl_PWDSailTime"
        Me.lbl_PWDSailTime.Size = New System.Drawing.Size(100, 25)
        Me.lbl_PWDSailTime.TabIndex = 10
        Me.lbl_PWDSailTime.Text = "水下航时："
        Me.lbl_PWDSailTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_PSWaterDown
        '
        Me.num_PSWaterDown.Location = New System.Drawing.Point(210, 119)
        Me.num_PSWaterDown.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_PSWaterDown.Name = "num_PSWaterDown"
        Me.num_PSWaterDown.Size = New System.Drawing.Size(60, 20)
        Me.num_PSWaterDown.TabIndex = 15
        '
        'lbl_WaterDown
        '
        Me.lbl_WaterDown.Location = New System.Drawing.Point(150, 119)
        Me.lbl_WaterDown.Name = "lbl_WaterDown"
        Me.lbl_WaterDown.Size = New System.Drawing.Size(100, 25)
        Me.lbl_WaterDown.TabIndex = 14
        Me.lbl_WaterDown.Text = "水下索敌："
        Me.lbl_WaterDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_PSWaterUp
        '
        Me.num_PSWaterUp.Location = New System.Drawing.Point(70, 119)
        Me.num_PSWaterUp.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_PSWaterUp.Name = "num_PSWaterUp"
        Me.num_PSWaterUp.Size = New System.Drawing.Size(70, 20)
        Me.num_PSWaterUp.TabIndex = 13
        '
        'lbl_WaterUp
        '
        Me.lbl_WaterUp.Location = New System.Drawing.Point(10, 119)
        Me.lbl_WaterUp.Name = "lbl_WaterUp"
        Me.lbl_WaterUp.Size = New System.Drawing.Size(100, 25)
        Me.lbl_WaterUp.TabIndex = 12
        Me.lbl_WaterUp.Text = "水上索敌："
        Me.lbl_WaterUp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_PSLead
        '
        Me.num_PSLead.Location = New System.Drawing.Point(210, 22)
        Me.num_PSLead.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_PSLead.Name = "num_PSLead"
        Me.num_PSLead.Size = New System.Drawing.Size(60, 20)
        Me.num_PSLead.TabIndex = 3
        '
        'lbl_Lead
        '
        Me.lbl_Lead.Location = New System.Drawing.Point(150, 22)
        Me.lbl_Lead.Name = "lbl_Lead"
        Me.lbl_Lead.Size = New System.Drawing.Size(100, 25)
        Me.lbl_Lead.TabIndex = 2
        Me.lbl_Lead.Text = "指 挥 力："
        Me.lbl_Lead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_SideRecovery
        '
        Me.num_SideRecovery.Location = New System.Drawing.Point(210, 184)
        Me.num_SideRecovery.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_SideRecovery.Name = "num_SideRecovery"
        Me.num_SideRecovery.Size = New System.Drawing.Size(60, 20)
        Me.num_SideRecovery.TabIndex = 23
        '
        'num_TakeOffTime
        '
        Me.num_TakeOffTime.Location = New System.Drawing.Point(210, 152)
        Me.num_TakeOffTime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_TakeOffTime.Name = "num_TakeOffTime"
        Me.num_TakeOffTime.Size = New System.Drawing.Size(60, 20)
        Me.num_TakeOffTime.TabIndex = 19
        '
        'num_ShipDock
        '
        Me.num_ShipDock.Location = New System.Drawing.Point(70, 152)
        Me.num_ShipDock.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_ShipDock.Name = "num_ShipDock"
        Me.num_ShipDock.Size = New System.Drawing.Size(70, 20)
        Me.num_ShipDock.TabIndex = 17
        '
        'num_PWUShipSpeed
        '
        Me.num_PWUShipSpeed.Location = New System.Drawing.Point(70, 54)
        Me.num_PWUShipSpeed.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_PWUShipSpeed.Name = "num_PWUShipSpeed"
        Me.num_PWUShipSpeed.Size = New System.Drawing.Size(70, 20)
        Me.num_PWUShipSpeed.TabIndex = 5
        '
        'num_DeckRecovery
        '
        Me.num_DeckRecovery.Location = New System.Drawing.Point(70, 184)
        Me.num_DeckRecovery.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_DeckRecovery.Name = "num_DeckRecovery"
        Me.num_DeckRecovery.Size = New System.Drawing.Size(70, 20)
        Me.num_DeckRecovery.TabIndex = 21
        '
        'lbl_PSWeight
        '
        Me.lbl_PSWeight.Location = New System.Drawing.Point(150, 217)
        Me.lbl_PSWeight.Name = "lbl_PSWeight"
        Me.lbl_PSWeight.Size = New System.Drawing.Size(120, 25)
        Me.lbl_PSWeight.TabIndex = 25
        Me.lbl_PSWeight.Text = "重量："
        Me.lbl_PSWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_PSTWeight
        '
        Me.lbl_PSTWeight.Location = New System.Drawing.Point(10, 249)
        Me.lbl_PSTWeight.Name = "lbl_PSTWeight"
        Me.lbl_PSTWeight.Size = New System.Drawing.Size(130, 25)
        Me.lbl_PSTWeight.TabIndex = 26
        Me.lbl_PSTWeight.Text = "总重量："
        Me.lbl_PSTWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ShipDock
        '
        Me.lbl_ShipDock.Location = New System.Drawing.Point(10, 152)
        Me.lbl_ShipDock.Name = "lbl_ShipDock"
        Me.lbl_ShipDock.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ShipDock.TabIndex = 16
        Me.lbl_ShipDock.Text = "机库容量："
        Me.lbl_ShipDock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TakeOffTime
        '
        Me.lbl_TakeOffTime.Location = New System.Drawing.Point(150, 152)
        Me.lbl_TakeOffTime.Name = "lbl_TakeOffTime"
        Me.lbl_TakeOffTime.Size = New System.Drawing.Size(100, 25)
        Me.lbl_TakeOffTime.TabIndex = 18
        Me.lbl_TakeOffTime.Text = "起飞时间："
        Me.lbl_TakeOffTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DeckRecovery
        '
        Me.lbl_DeckRecovery.Location = New System.Drawing.Point(10, 184)
        Me.lbl_DeckRecovery.Name = "lbl_DeckRecovery"
        Me.lbl_DeckRecovery.Size = New System.Drawing.Size(100, 25)
        Me.lbl_DeckRecovery.TabIndex = 20
        Me.lbl_DeckRecovery.Text = "甲板回收："
        Me.lbl_DeckRecovery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_PWUShipSpeed
        '
        Me.lbl_PWUShipSpeed.Location = New System.Drawing.Point(10, 54)
        Me.lbl_PWUShipSpeed.Name = "lbl_PWUShipSpeed"
        Me.lbl_PWUShipSpeed.Size = New System.Drawing.Size(100, 25)
        Me.lbl_PWUShipSpeed.TabIndex = 4
        Me.lbl_PWUShipSpeed.Text = "水上速度："
        Me.lbl_PWUShipSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SideRecovery
        '
        Me.lbl_SideRecovery.Location = New System.Drawing.Point(150, 184)
        Me.lbl_SideRecovery.Name = "lbl_SideRecovery"
        Me.lbl_SideRecovery.Size = New System.Drawing.Size(100, 25)
        Me.lbl_SideRecovery.TabIndex = 22
        Me.lbl_SideRecovery.Text = "侧舷回收："
        Me.lbl_SideRecovery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_PWUSailTime
        '
        Me.num_PWUSailTime.Location = New System.Drawing.Point(70, 87)
        Me.num_PWUSailTime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_PWUSailTime.Name = "num_PWUSailTime"
        Me.num_PWUSailTime.Size = New System.Drawing.Size(70, 20)
        Me.num_PWUSailTime.TabIndex = 9
        '
        'num_ShipEndure
        '
        Me.num_ShipEndure.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_ShipEndure.Location = New System.Drawing.Point(70, 22)
        Me.num_ShipEndure.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_ShipEndure.Name = "num_ShipEndure"
        Me.num_ShipEndure.Size = New System.Drawing.Size(70, 20)
        Me.num_ShipEndure.TabIndex = 1
        '
        'lbl_PSEngine
        '
        Me.lbl_PSEngine.Location = New System.Drawing.Point(10, 217)
        Me.lbl_PSEngine.Name = "lbl_PSEngine"
        Me.lbl_PSEngine.Size = New System.Drawing.Size(130, 25)
        Me.lbl_PSEngine.TabIndex = 24
        Me.lbl_PSEngine.Text = "动力："
        Me.lbl_PSEngine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ShipEndure
        '
        Me.lbl_ShipEndure.Location = New System.Drawing.Point(10, 22)
        Me.lbl_ShipEndure.Name = "lbl_ShipEndure"
        Me.lbl_ShipEndure.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ShipEndure.TabIndex = 0
        Me.lbl_ShipEndure.Text = "耐 久 力："
        Me.lbl_ShipEndure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_PWUSailTime
        '
        Me.lbl_PWUSailTime.Location = New System.Drawing.Point(10, 87)
        Me.lbl_PWUSailTime.Name = "lbl_PWUSailTime"
        Me.lbl_PWUSailTime.Size = New System.Drawing.Size(100, 25)
        Me.lbl_PWUSailTime.TabIndex = 8
        Me.lbl_PWUSailTime.Text = "水上航时："
        Me.lbl_PWUSailTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
