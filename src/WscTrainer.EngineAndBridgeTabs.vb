Partial Public Class WscTrainer
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'lst_WeaponListW2
        '
        Me.lst_WeaponListW2.Items.AddRange(New Object() {"100.0cm75口径", "100.0cm70口径", "100.0cm65口径", "100.0cm60口径", "100.0cm55口径", "100.0cm50口径", "100.0cm45口径", "80.0cm75口径", "80.0cm70口径", "80.0cm65口径", "80.0cm60口径", "80.0cm55口径", "80.0cm50口径", "80.0cm45口径", "61.0cm75口径", "61.0cm70口径", "61.0cm65口径", "61.0cm60口径", "61.0cm55口径", "61.0cm50口径", "61.0cm45口径", "56.0cm75口径", "56.0cm70口径", "56.0cm65口径", "56.0cm60口径", "56.0cm55口径", "56.0cm50口径", "56.0cm45口径", "50.8cm75口径", "50.8cm70口径", "50.8cm65口径", "50.8cm60口径", "50.8cm55口径", "50.8cm50口径", "50.8cm45口径", "46.0cm75口径", "46.0cm70口径", "46.0cm65口径", "46.0cm60口径", "46.0cm55口径", "46.0cm50口径", "46.0cm45口径", "45.7cm75口径", "45.7cm70口径", "45.7cm65口径", "45.7cm60口径", "45.7cm55口径", "45.7cm50口径", "45.7cm45口径", "43.2cm75口径", "43.2cm70口径", "43.2cm65口径", "43.2cm60口径", "43.2cm55口径", "43.2cm50口径", "43.2cm45口径", "41.0cm75口径", "41.0cm70口径", "41.0cm65口径", "41.0cm60口径", "41.0cm55口径", "41.0cm50口径", "41.0cm45口径", "40.6cm75口径", "40.6cm70口径", "40.6cm65口径", "40.6cm60口径", "40.6cm55口径", "40.6cm50口径", "40.6cm45口径", "38.1cm75口径", "38.1cm70口径", "38.1cm65口径", "38.1cm60口径", "38.1cm55口径", "38.1cm50口径", "38.1cm45口径", "35.6cm75口径", "35.6cm70口径", "35.6cm65口径", "35.6cm60口径", "35.6cm55口径", "35.6cm50口径", "35.6cm45口径", "30.5cm75口径", "30.5cm70口径", "30.5cm65口径", "30.5cm60口径", "30.5cm55口径", "30.5cm50口径", "30.5cm45口径", "28.0cm75口径", "28.0cm70口径", "28.0cm65口径", "28.0cm60口径", "28.0cm55口径", "28.0cm50口径", "28.0cm45口径", "25.4cm75口径", "25.4cm70口径", "25.4cm65口径", "25.4cm60口径", "25.4cm55口径", "25.4cm50口径", "25.4cm45口径", "20.3cm75口径", "20.3cm70口径", "20.3cm65口径", "20.3cm60口径", "20.3cm55口径", "20.3cm50口径", "20.3cm45口径", "15.5cm75口径", "15.5cm70口径", "15.5cm65口径", "15.5cm60口径", "15.5cm55口径", "15.5cm50口径", "15.5cm45口径", "15.2cm75口径", "15.2cm70口径", "15.2cm65口径", "15.2cm60口径", "15.2cm55口径", "15.2cm50口径", "15.2cm45口径", "14.0cm75口径", "14.0cm70口径", "14.0cm65口径", "14.0cm60口径", "14.0cm55口径", "14.0cm50口径", "14.0cm45口径", "12.7cm75口径", "12.7cm70口径", "12.7cm65口径", "12.7cm60口径", "12.7cm55口径", "12.7cm50口径", "12.7cm45口径", "12.7cm两用炮", "10.0cm75口径", "10.0cm70口径", "10.0cm65口径", "10.0cm60口径", "10.0cm55口径", "10.0cm50口径", "10.0cm45口径", "14.0cm40口径", "13.3cm50口径", "12.0cm45口径", "11.4cm45口径", "11.4cm55口径", "10.2cm45口径", "7.6cm45口径", "12.7cm25口径1", "12.7cm54口径", "12.7cm高角炮", "12.7cm51口径", "7.6cm23口径", "7.6cm50口径", "10.5cm65口径", "8.8cm45口径", "8.8cm76口径", "7.6cm40口径", "7.6cm高角炮", "10.0cm高角炮", "10.2cm50口径", "38.0cm47口径", "40.6cm47口径", "28.0cm52口径", "15.0cm48口径", "15.2cm53口径", "15.2cm47口径", "100.0cm80口径", "80.0cm80口径", "61.0cm80口径", "56.0cm80口径", "50.8cm80口径", "46.0cm80口径", "45.7cm80口径", "43.2cm80口径", "41.0cm80口径", "40.6cm80口径", "38.1cm80口径", "35.6cm80口径", "30.5cm80口径", "28.0cm80口径", "25.4cm80口径", "20.3cm80口径", "15.5cm80口径", "15.2cm80口径", "14.0cm80口径", "12.7cm80口径", "10.0cm80口径", "45cm鱼雷", "48.3cm鱼雷", "53.3cm鱼雷", "61cm鱼雷", "68cm鱼雷", "80cm鱼雷", "45cm酸素鱼雷", "48.3cm酸素鱼雷", "53.3cm酸素鱼雷", "61cm酸素鱼雷", "68cm酸素鱼雷", "80cm酸素鱼雷", "超音速鱼雷", "32.4cm诱导鱼雷", "45cm诱导鱼雷", "48.3cm诱导鱼雷", "53.3cm诱导鱼雷", "61cm诱导鱼雷", "68cm诱导鱼雷", "80cm诱导鱼雷", "特殊弹头鱼雷", "接触机雷放射鱼雷", "感应机雷放射鱼雷", "对潜诱导鱼雷", "新型对潜诱导鱼雷", "爆雷", "对潜ロケツト", "喷进爆雷炮", "新型对潜ロケツト", "接触机雷投射机", "感应机雷投射机", "356mmガトリング炮", "203mmガトリング炮", "127mmガトリング炮", "88mm连装バルカン炮", "57mmバルカン炮", "40mmバルカン炮", "30mm机关炮", "20mm机关炮", "40mm机抢", "37mm机抢", "28mm机抢", "25mm机抢", "20mm机抢", "13mm机抢", "12.7mm机抢", "7.7mm机抢", "对空导弹VLS", "对潜导弹VLS", "对舰导弹VLS", "多目的导弹VLS", "多弹头导弹VLS", "特殊弹头导弹VLS", "对潜导弹发射机", "对空导弹发射机", "对舰导弹发射机", "多目的导弹发射机", "多弹头SSM发射机", "巡航导弹发射机", "12cm30连装喷进炮", "20cm12连装喷进炮", "60cm喷进炮", "45cm喷进炮", "38cm喷进炮", "30cm喷进炮", "多弹头喷进炮", "怪力线照射装置", "超怪力线照射装置", "タリブトン激光", "エレタトロン激光", "对空ハルス激光", "对空ハルス激光II", "荷电粒子炮", "荷电粒子炮II", "扩散荷电粒子炮", "扩散荷电粒子炮II", "诱导荷电粒子炮", "诱导荷电粒子炮II", "カニ光线", "ねこピヘム", "α激光", "β激光", "γ激光", "δ激光", "ε激光", "プテズマ炮", "扩散プテズマ炮", "压缩プテズマ炮", "火焰放射炮", "灭火剂喷射炮", "炮塔型レヘルガン", "レヘルガン", "レヘルガンII", "レヘルガンα", "レヘルガンβ", "波动炮", "α波动炮", "β波动炮", "超波动炮", "重力炮", "超重力炮", "新型タリブトン激光", "新型エレタトロン激光", "新型カニ光线", "にめんこピへム", "新型バルス激光", "α激光II", "α激光III", "β激光II", "β激光III", "γ激光II", "γ激光III", "δ激光II", "δ激光III", "ε激光II", "ε激光III", "荷电粒子炮III", "扩散荷电粒子炮III", "诱导荷电粒子炮III", "新型プテズマ炮", "新型扩散プテズマ炮", "新型压缩プテズマ炮", "80cm喷进炮", "新型超音速鱼雷", "406mmガトリンゲ炮", "381mmガトリンゲ炮", "305mmガトリンゲ炮", "254mmガトリンゲ炮", "新型火焰放射炮", "新型灭火剂喷射炮", "*ピヘム炮", "バニス激光", "88mm炮", "57mm航空机关炮", "40mm航空机关炮", "37mm航空机关炮", "30mm航空机关炮", "30mmバルカン炮", "27mm航空机关炮", "25mm航空机关炮", "20mm航空机关炮", "20mmバルカン炮", "15mm航空机枪", "13mm航空机枪", "12.7mm航空机枪", "7.92mm航空机枪", "7.7mm航空机枪", "7.62mm航空机枪", "30kg爆弹", "60kg爆弹", "250kg爆弹", "500kg爆弹", "1t爆弹", "1.5t爆弹", "2t爆弹", "100lb爆弹", "250lb爆弹", "500lb爆弹", "1000lb爆弹", "1600lb爆弹", "2000lb爆弹", "诱导爆弹", "航空鱼雷", "对潜航空鱼雷", "航空爆弹", "对空ロクツト弹", "ロクツト弹", "短距离对空喷进弹", "中距离对空喷进弹", "短距离AAM", "中距离AAM", "长距离AAM", "空对地导弹", "空对舰导弹", "触接机雷", "感应机雷", "触接机雷投射机", "感应机雷投射机", "导弹发射机I", "鱼雷", "酸素鱼雷", "超音速鱼雷I", "超音速鱼雷II", "诱导鱼雷I", "诱导鱼雷II", "导弹发射机II", "火焰放射炮", "怪力线", "超怪力线", "小型激光", "荷电粒子", "扩散荷电粒子", "タリブトン器", "エレタトロン器", "α激光", "β激光", "γ激光", "δ激光", "ε激光", "プテズマ器", "压缩プテズマ", "扩散プテズマ", "诱导荷电粒子II", "多弹头导弹VLSII", "诱导鱼雷III", "导弹发射机III", "酸素鱼雷II", "导弹发射机IV", "特殊弹头爆弹I", "特殊弹头爆弹II", "特殊空对舰导弹", "长距离AGM机", "长距离ASM机", "强化プテズマ炮", "新型强化プテズマ炮", "对空/对潜导弹VLS", "花火弹头导弹VLSI", "花火弹头导弹VLSII", "特殊弹头导弹VLSI", "大型导弹", "4连装导弹发射机", "8连装导弹发射机", "SAM/SUM发射机", "ニェヘトリノピヘム", "リング激光I", "リング激光II", "リング激光III", "扩散リング激光I", "扩散リング激光II", "扩散リング激光III", "诱导リング激光I", "诱导リング激光II", "诱导リング激光III", "トライアング激光", "にみんこピヘム", "なすびへ", "新型なすびへ", "ガスグイナミツク激光", "X线激光", "扩散对潜ロケツト", "クラスタヘ爆弹发射机", "弓矢", "特殊弓矢", "光子榴弹炮", "新型光子榴弹炮", "28cm9连装喷进炮", "诱导机雷投射机", "时限机雷投射机I", "时限机雷投射机II", "新型爆雷", "小型レヘルガン", "量子波动炮", "イカスミ波动炮", "光子鱼雷", "新型光子鱼雷", "量子鱼雷喷进炮", "新型量子鱼雷", "寝返リ电波照射机", "污水喷射炮", "风船导弹", "新型风船导弹", "チャフロクフト发射机I", "チャフロクフト发射机II", "20mm全方位机关炮", "25mm全方位机关炮", "30mm全方位机关炮", "40mm全方位机关炮", "57mm全方位机关炮", "68ボンド炮", "110ボンド炮", "怪しぃ大炮", "新型155mm炮AGS", "新型203mm炮AGS", "新型254mm炮AGS", "新型76mm速射炮", "新型102mm速射炮", "新型127mm速射炮", "诱导机雷", "时限机雷I", "时限机雷II", "要塞炮A1", "要塞炮A2", "要塞炮A3", "要塞炮A4", "要塞炮B1", "要塞炮B2", "要塞炮B3", "要塞炮B4", "要塞炮C1", "要塞炮C2", "要塞炮C3", "要塞炮C4", "要塞炮D1", "要塞炮D2", "要塞炮D3", "要塞炮D4", "对空炮A1", "对空炮A2", "对空炮A3", "对空炮A4", "对空炮B1", "对空炮B2", "对空炮B3", "对空炮B4", "对空炮C1", "对空炮C2", "对空炮C3", "对空炮C4", "导弹A1", "导弹A2", "导弹A3", "导弹A4", "导弹B1", "导弹B2", "导弹B3", "导弹B4", "导弹C1", "导弹C2", "导弹C3", "导弹C4"})
        Me.lst_WeaponListW2.Location = New System.Drawing.Point(10, 43)
        Me.lst_WeaponListW2.Name = "lst_WeaponListW2"
        Me.lst_WeaponListW2.Size = New System.Drawing.Size(160, 433)
        Me.lst_WeaponListW2.TabIndex = 53
        Me.lst_WeaponListW2.Visible = False
        '
        'lst_WeaponListW3
        '
        Me.lst_WeaponListW3.Items.AddRange(New Object() {"100.0cm75口径", "100.0cm70口径", "100.0cm65口径", "100.0cm60口径", "100.0cm55口径", "100.0cm50口径", "100.0cm45口径", "80.0cm75口径", "80.0cm70口径", "80.0cm65口径", "80.0cm60口径", "80.0cm55口径", "80.0cm50口径", "80.0cm45口径", "61.0cm75口径", "61.0cm70口径", "61.0cm65口径", "61.0cm60口径", "61.0cm55口径", "61.0cm50口径", "61.0cm45口径", "56.0cm75口径", "56.0cm70口径", "56.0cm65口径", "56.0cm60口径", "56.0cm55口径", "56.0cm50口径", "56.0cm45口径", "50.8cm75口径", "50.8cm70口径", "50.8cm65口径", "50.8cm60口径", "50.8cm55口径", "50.8cm50口径", "50.8cm45口径", "46.0cm75口径", "46.0cm70口径", "46.0cm65口径", "46.0cm60口径", "46.0cm55口径", "46.0cm50口径", "46.0cm45口径", "45.7cm75口径", "45.7cm70口径", "45.7cm65口径", "45.7cm60口径", "45.7cm55口径", "45.7cm50口径", "45.7cm45口径", "43.2cm75口径", "43.2cm70口径", "43.2cm65口径", "43.2cm60口径", "43.2cm55口径", "43.2cm50口径", "43.2cm45口径", "41.0cm75口径", "41.0cm70口径", "41.0cm65口径", "41.0cm60口径", "41.0cm55口径", "41.0cm50口径", "41.0cm45口径", "40.6cm75口径", "40.6cm70口径", "40.6cm65口径", "40.6cm60口径", "40.6cm55口径", "40.6cm50口径", "40.6cm45口径", "38.1cm75口径", "38.1cm70口径", "38.1cm65口径", "38.1cm60口径", "38.1cm55口径", "38.1cm50口径", "38.1cm45口径", "35.6cm75口径", "35.6cm70口径", "35.6cm65口径", "35.6cm60口径", "35.6cm55口径", "35.6cm50口径", "35.6cm45口径", "30.5cm75口径", "30.5cm70口径", "30.5cm65口径", "30.5cm60口径", "30.5cm55口径", "30.5cm50口径", "30.5cm45口径", "28.0cm75口径", "28.0cm70口径", "28.0cm65口径", "28.0cm60口径", "28.0cm55口径", "28.0cm50口径", "28.0cm45口径", "25.4cm75口径", "25.4cm70口径", "25.4cm65口径", "25.4cm60口径", "25.4cm55口径", "25.4cm50口径", "25.4cm45口径", "20.3cm75口径", "20.3cm70口径", "20.3cm65口径", "20.3cm60口径", "20.3cm55口径", "20.3cm50口径", "20.3cm45口径", "15.5cm75口径", "15.5cm70口径", "15.5cm65口径", "15.5cm60口径", "15.5cm55口径", "15.5cm50口径", "15.5cm45口径", "15.2cm75口径", "15.2cm70口径", "15.2cm65口径", "15.2cm60口径", "15.2cm55口径", "15.2cm50口径", "15.2cm45口径", "14.0cm75口径", "14.0cm70口径", "14.0cm65口径", "14.0cm60口径", "14.0cm55口径", "14.0cm50口径", "14.0cm45口径", "12.7cm75口径", "12.7cm70口径", "12.7cm65口径", "12.7cm60口径", "12.7cm55口径", "12.7cm50口径", "12.7cm45口径", "12.7cm两用炮", "10.0cm75口径", "10.0cm70口径", "10.0cm65口径", "10.0cm60口径", "10.0cm55口径", "10.0cm50口径", "10.0cm45口径", "14.0cm40口径", "13.3cm50口径", "12.0cm45口径", "11.4cm45口径", "11.4cm55口径", "10.2cm45口径", "7.6cm45口径", "12.7cm25口径1", "12.7cm54口径", "12.7cm高角炮", "12.7cm51口径", "7.6cm23口径", "7.6cm50口径", "10.5cm65口径", "8.8cm45口径", "8.8cm76口径", "7.6cm40口径", "7.6cm高角炮", "10.0cm高角炮", "10.2cm50口径", "38.0cm47口径", "40.6cm47口径", "28.0cm52口径", "15.0cm48口径", "15.2cm53口径", "15.2cm47口径", "100.0cm80口径", "80.0cm80口径", "61.0cm80口径", "56.0cm80口径", "50.8cm80口径", "46.0cm80口径", "45.7cm80口径", "43.2cm80口径", "41.0cm80口径", "40.6cm80口径", "38.1cm80口径", "35.6cm80口径", "30.5cm80口径", "28.0cm80口径", "25.4cm80口径", "20.3cm80口径", "15.5cm80口径", "15.2cm80口径", "14.0cm80口径", "12.7cm80口径", "10.0cm80口径", "32.4cm鱼雷", "45cm鱼雷", "48.3cm鱼雷", "53.3cm鱼雷", "56cm鱼雷", "61cm鱼雷", "68cm鱼雷", "74cm鱼雷", "80cm鱼雷", "100cm鱼雷", "32.4cm酸素鱼雷", "45cm酸素鱼雷", "48.3cm酸素鱼雷", "53.3cm酸素鱼雷", "56cm酸素鱼雷", "61cm酸素鱼雷", "68cm酸素鱼雷", "74cm酸素鱼雷", "80cm酸素鱼雷", "100cm酸素鱼雷", "超音速鱼雷", "新型超音速鱼雷", "32.4cm诱导鱼雷", "45cm诱导鱼雷", "48.3cm诱导鱼雷", "53.3cm诱导鱼雷", "56cm诱导鱼雷", "61cm诱导鱼雷", "68cm诱导鱼雷", "74cm诱导鱼雷", "80cm诱导鱼雷", "100cm诱导鱼雷", "特殊弹头鱼雷I", "特殊弹头鱼雷II", "特殊弹头鱼雷III", "光子鱼雷I", "光子鱼雷II", "光子鱼雷III", "新型光子鱼雷I", "新型光子鱼雷II", "新型光子鱼雷III", "量子鱼雷I", "量子鱼雷II", "量子鱼雷III", "新型量子鱼雷I", "新型量子鱼雷II", "新型量子鱼雷III", "对潜诱导鱼雷", "新型对潜诱导鱼雷", "接触机雷放射鱼雷", "感应机雷放射鱼雷", "爆雷I", "爆雷II", "爆雷III", "新型爆雷I", "新型爆雷II", "新型爆雷III", "对潜火箭弹I", "对潜火箭弹II", "对潜火箭弹III", "新型对潜火箭弹I", "新型对潜火箭弹II", "新型对潜火箭弹III", "喷进爆雷炮I", "喷进爆雷炮II", "喷进爆雷炮III", "接触机雷投射机", "感应机雷投射机", "诱导机雷投射机", "时限机雷投射机I", "时限机雷投射机II", "时限机雷投射机III", "432mmガトリング炮", "406mmガトリング炮", "381mmガトリング炮", "356mmガトリング炮", "305mmガトリング炮", "254mmガトリング炮", "203mmガトリング炮", "152mmガトリング炮", "127mmガトリング炮", "102mmガトリング炮", "88mm连装バルカン炮", "57mmバルカン炮", "40mmバルカン炮", "30mm机关炮", "20mm机关炮", "40mm机抢", "37mm机抢", "28mm机抢", "25mm机抢", "20mm机抢", "13mm机抢", "12.7mm机抢", "7.7mm机抢", "对空导弹VLSI", "对空导弹VLSII", "对空导弹VLSIII", "对潜导弹VLSI", "对潜导弹VLSII", "对潜导弹VLSIII", "对舰导弹VLSI", "对舰导弹VLSII", "对舰导弹VLSIII", "多目的导弹VLSI", "多目的导弹VLSII", "多目的导弹VLSIII", "多弹头导弹VLSI", "多弹头导弹VLSII", "多弹头导弹VLSIII", "特殊弹头导弹VLSI", "特殊弹头导弹VLSII", "特殊弹头导弹VLSIII", "对空/对潜导弹VLS", "花火弹头导弹VLSI", "花火弹头导弹VLSII", "多弹头SSM发射机I", "多弹头SSM发射机II", "多弹头SSM发射机III", "巡航导弹发射机I", "巡航导弹发射机II", "巡航导弹发射机III", "2连装导弹发射机", "4连装导弹发射机", "6连装导弹发射机", "8连装导弹发射机", "SAM/SUM发射机", "对潜导弹发射机", "对空导弹发射机", "对舰导弹发射机", "多目的导弹发射机", "大型导弹", "12cm30连装喷进炮", "20cm12连装喷进炮", "28cm9连装喷进炮", "100cm喷进炮", "90cm喷进炮", "80cm喷进炮", "70cm喷进炮", "60cm喷进炮", "50cm喷进炮", "45cm喷进炮", "38cm喷进炮", "30cm喷进炮", "多弹头喷进炮", "新型多弹头喷进炮", "扩散对潜ロケツト", "クラスター爆弹发射机", "弓矢", "特殊弓矢", "光子榴弹炮", "新型光子榴弹炮", "15mm全方位机关炮", "20mm全方位机关炮", "25mm全方位机关炮", "30mm全方位机关炮", "40mm全方位机关炮", "57mm全方位机关炮", "68ボンド炮", "90ボンド炮", "110ボンド炮", "怪しぃ大炮", "新型155mm炮AGS", "新型178mm炮AGS", "新型203mm炮AGS", "新型228mm炮AGS", "新型254mm炮AGS", "新型280mm炮AGS", "新型76mm速射炮", "新型88mm速射炮", "新型102mm速射炮", "新型114mm速射炮", "新型127mm速射炮", "新型152mm速射炮", "寝返リ电波炮", "新型寝返リ电波炮", "风船导弹", "新型风船导弹", "チャフロクフト发射机I", "チャフロクフト发射机II", "？？", "怪力线照射装置", "超怪力线照射装置", "クリブトン激光", "新型クリブトン激光", "エレタトロン激光", "新型エレタトロン激光", "ガスグイナミツク激光", "X线激光", "ニェートリノピーム炮", "トライアング激光", "リング激光I", "リング激光II", "リング激光III", "扩散リング激光I", "扩散リング激光II", "扩散リング激光III", "诱导リング激光I", "诱导リング激光II", "诱导リング激光III", "对空バルス激光I", "对空バルス激光II", "新型バルス激光", "荷电粒子炮I", "荷电粒子炮II", "荷电粒子炮III", "扩散荷电粒子炮I", "扩散荷电粒子炮II", "扩散荷电粒子炮III", "诱导荷电粒子炮I", "诱导荷电粒子炮II", "诱导荷电粒子炮III", "カニ光线", "新型カニ光线", "ねこピーム", "にみんこピーム", "にみんこピーム改", "なすびへ", "新型なすびへ", "α激光I", "α激光II", "α激光III", "β激光I", "β激光II", "β激光III", "γ激光I", "γ激光II", "γ激光III", "δ激光I", "δ激光II", "δ激光III", "ε激光I", "ε激光II", "ε激光III", "反物质ピーム炮I", "反物质ピーム炮II", "反物质ピーム炮III", "プテズマ炮", "新型プテズマ炮", "扩散プテズマ炮", "新型扩散プテズマ炮", "压缩プテズマ炮", "新型压缩プテズマ炮", "强化プテズマ炮", "新型强化プテズマ炮", "火焰放射炮", "新型火焰放射炮", "灭火剂喷射炮", "新型灭火剂喷射炮", "污水喷射炮", "对宙レールガン", "小型レールガン", "炮塔型レールガン", "レールガンI", "レールガンII", "レールガンα", "レールガンβ", "超レールガン", "波动炮", "α波动炮", "β波动炮", "超波动炮", "量子波动炮", "ィカスミ波动炮", "扩散波动炮", "重力炮", "超重力炮", "激光炮", "诱导ピーム炮", "ピーム炮", "バルス激光炮", "88mm航空机关炮", "88mm炮", "75mm炮", "57mm航空机关炮", "40mm航空机关炮", "37mm航空机关炮", "30mm航空机关炮", "30mmバルカン炮", "27mm航空机关炮", "25mm航空机关炮", "20mm航空机关炮", "20mmバルカン炮", "15mm航空机枪", "13mm航空机枪", "12.7mm航空机枪", "7.92mm航空机枪", "7.7mm航空机枪", "7.62mm航空机枪", "30kg爆弹", "60kg爆弹", "250kg爆弹", "500kg爆弹", "800kg爆弹", "1t爆弹", "1.5t爆弹", "2t爆弹", "100lb爆弹", "250lb爆弹", "500lb爆弹", "1000lb爆弹", "1600lb爆弹", "2000lb爆弹", "MK81通常爆弹", "特殊弹头爆弹", "新型特殊弹头爆弹", "诱导爆弹", "新型诱导爆弹", "航空鱼雷I", "航空鱼雷II", "航空鱼雷V", "航空鱼雷IV", "航空鱼雷X", "诱导航空鱼雷I", "诱导航空鱼雷II", "诱导航空鱼雷III", "诱导航空鱼雷IV", "诱导航空鱼雷V", "航空爆雷", "新型航空爆雷", "对潜爆弹", "新型对潜爆弹", "对潜航空鱼雷", "新型对潜航空鱼雷", "对空火箭弹", "新型对空火箭弹", "火箭弹", "新型火箭弹", "短距离AAM", "新型短距离AAM", "中距离AAM", "新型中距离AAM", "长距离AAM", "新型长距离AAM", "空对舰导弹I", "空对舰导弹II", "空对舰导弹III", "空对舰导弹IV", "空对舰导弹V", "特殊空对舰导弹", "长距离AGM", "长距离ASM", "空对地导弹", "短距离对空喷进弹", "中距离对空喷进弹", "触接机雷", "感应机雷", "诱导机雷", "时限机雷I", "时限机雷II", "时限机雷III", "触接机雷投射机", "感应机雷投射机", "多弹头导弹VLSII", "ミサイル发射机I", "ミサイル发射机II", "ミサイル发射机III", "ミサイル发射机IV", "鱼雷", "酸素鱼雷I", "酸素鱼雷II", "超音速鱼雷I", "超音速鱼雷II", "诱导鱼雷I", "诱导鱼雷II", "诱导鱼雷III", "火焰放射炮", "怪力线", "超怪力线", "小型激光", "荷电粒子", "扩散荷电粒子", "诱导荷电粒子", "クリブトン", "エレタトロン", "α激光", "β激光", "γ激光", "δ激光", "ε激光", "プテズマ", "压缩プテズマ", "扩散プテズマ", "多连装鱼雷", "多连装酸素鱼雷", "多连装诱导鱼雷", "多连装超音速鱼雷", "多连装光子鱼雷", "多连装量子鱼雷", "ムシンガン", "战车", "要塞炮A1", "要塞炮A2", "要塞炮A3", "要塞炮A4", "要塞炮B1", "要塞炮B2", "要塞炮B3", "要塞炮B4", "要塞炮C1", "要塞炮C2", "要塞炮C3", "要塞炮C4", "要塞炮D1", "要塞炮D2", "要塞炮D3", "要塞炮D4", "对空炮A1", "对空炮A2", "对空炮A3", "对空炮A4", "对空炮B1", "对空炮B2", "对空炮B3", "对空炮B4", "对空炮C1", "对空炮C2", "对空炮C3", "对空炮C4", "导弹A1", "导弹A2", "导弹A3", "导弹A4", "导弹B1", "导弹B2", "导弹B3", "导弹B4", "导弹C1", "导弹C2", "导弹C3", "导弹C4", "新型要塞炮A1", "新型要塞炮A2", "新型要塞炮A3", "新型要塞炮A4", "新型对空炮A1", "新型对空炮A2", "新型对空炮A3", "新型对空炮A4"})
        Me.lst_WeaponListW3.Location = New System.Drawing.Point(10, 43)
        Me.lst_WeaponListW3.Name = "lst_WeaponListW3"
        Me.lst_WeaponListW3.Size = New System.Drawing.Size(160, 433)
        Me.lst_WeaponListW3.TabIndex = 52
        Me.lst_WeaponListW3.Visible = False
        '
        'tab_EngineList
        '
        Me.tab_EngineList.Controls.Add(Me.lbl_TipG01)
        Me.tab_EngineList.Controls.Add(Me.GroupBox_E3)
        Me.tab_EngineList.Controls.Add(Me.GroupBox_E2)
        Me.tab_EngineList.Controls.Add(Me.GroupBox_E1)
        Me.tab_EngineList.Enabled = False
        Me.tab_EngineList.Location = New System.Drawing.Point(4, 40)
        Me.tab_EngineList.Name = "tab_EngineList"
        Me.tab_EngineList.Size = New System.Drawing.Size(507, 498)
        Me.tab_EngineList.TabIndex = 4
        Me.tab_EngineList.Text = "动力部件"
        Me.tab_EngineList.UseVisualStyleBackColor = True
        '
        'lbl_TipG01
        '
        Me.lbl_TipG01.ForeColor = System.Drawing.Color.Blue
        Me.lbl_TipG01.Location = New System.Drawing.Point(315, 119)
        Me.lbl_TipG01.Name = "lbl_TipG01"
        Me.lbl_TipG01.Size = New System.Drawing.Size(140, 146)
        Me.lbl_TipG01.TabIndex = 55
        Me.lbl_TipG01.Text = "修改前请备份游戏Date\hlg6*目录下的HlgEnginePara.znd文件。"
        '
        'GroupBox_E3
        '
        Me.GroupBox_E3.Controls.Add(Me.num_ETechnic5)
        Me.GroupBox_E3.Controls.Add(Me.lbl_ETechnic5)
        Me.GroupBox_E3.Controls.Add(Me.num_ETechnic4)
        Me.GroupBox_E3.Controls.Add(Me.num_ETechnic3)
        Me.GroupBox_E3.Controls.Add(Me.num_ETechnic2)
        Me.GroupBox_E3.Controls.Add(Me.num_ETechnic1)
        Me.GroupBox_E3.Controls.Add(Me.lbl_ETechnic4)
        Me.GroupBox_E3.Controls.Add(Me.lbl_ETechnic3)
        Me.GroupBox_E3.Controls.Add(Me.lbl_ETechnic2)
        Me.GroupBox_E3.Controls.Add(Me.lbl_ETechnic1)
        Me.GroupBox_E3.Location = New System.Drawing.Point(10, 217)
        Me.GroupBox_E3.Name = "GroupBox_E3"
        Me.GroupBox_E3.Size = New System.Drawing.Size(290, 141)
        Me.GroupBox_E3.TabIndex = 17
        Me.GroupBox_E3.TabStop = False
        Me.GroupBox_E3.Text = "技术需求"
        '
        'num_ETechnic5
        '
        Me.num_ETechnic5.Location = New System.Drawing.Point(190, 65)
        Me.num_ETechnic5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_ETechnic5.Name = "num_ETechnic5"
        Me.num_ETechnic5.Size = New System.Drawing.Size(80, 20)
        Me.num_ETechnic5.TabIndex = 17
        '
        'lbl_ETechnic5
        '
        Me.lbl_ETechnic5.Location = New System.Drawing.Point(150, 65)
        Me.lbl_ETechnic5.Name = "lbl_ETechnic5"
        Me.lbl_ETechnic5.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ETechnic5.TabIndex = 16
        Me.lbl_ETechnic5.Text = "电气："
        Me.lbl_ETechnic5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_ETechnic4
        '
        Me.num_ETechnic4.Location = New System.Drawing.Point(190, 22)
        Me.num_ETechnic4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_ETechnic4.Name = "num_ETechnic4"
        Me.num_ETechnic4.Size = New System.Drawing.Size(80, 20)
        Me.num_ETechnic4.TabIndex = 15
        '
        'num_ETechnic3
        '
        Me.num_ETechnic3.Location = New System.Drawing.Point(50, 108)
        Me.num_ETechnic3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_ETechnic3.Name = "num_ETechnic3"
        Me.num_ETechnic3.Size = New System.Drawing.Size(80, 20)
        Me.num_ETechnic3.TabIndex = 14
        '
        'num_ETechnic2
        '
        Me.num_ETechnic2.Location = New System.Drawing.Point(50, 65)
        Me.num_ETechnic2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_ETechnic2.Name = "num_ETechnic2"
        Me.num_ETechnic2.Size = New System.Drawing.Size(80, 20)
        Me.num_ETechnic2.TabIndex = 13
        '
        'num_ETechnic1
        '
        Me.num_ETechnic1.Location = New System.Drawing.Point(50, 22)
        Me.num_ETechnic1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_ETechnic1.Name = "num_ETechnic1"
        Me.num_ETechnic1.Size = New System.Drawing.Size(80, 20)
        Me.num_ETechnic1.TabIndex = 12
        '
        'lbl_ETechnic4
        '
        Me.lbl_ETechnic4.Location = New System.Drawing.Point(150, 22)
        Me.lbl_ETechnic4.Name = "lbl_ETechnic4"
        Me.lbl_ETechnic4.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ETechnic4.TabIndex = 11
        Me.lbl_ETechnic4.Text = "兵器："
        Me.lbl_ETechnic4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ETechnic3
        '
        Me.lbl_ETechnic3.Location = New System.Drawing.Point(10, 108)
        Me.lbl_ETechnic3.Name = "lbl_ETechnic3"
        Me.lbl_ETechnic3.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ETechnic3.TabIndex = 10
        Me.lbl_ETechnic3.Text = "钢材："
        Me.lbl_ETechnic3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ETechnic2
        '
        Me.lbl_ETechnic2.Location = New System.Drawing.Point(10, 65)
        Me.lbl_ETechnic2.Name = "lbl_ETechnic2"
        Me.lbl_ETechnic2.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ETechnic2.TabIndex = 9
        Me.lbl_ETechnic2.Text = "机关："
        Me.lbl_ETechnic2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ETechnic1
        '
        Me.lbl_ETechnic1.Location = New System.Drawing.Point(10, 22)
        Me.lbl_ETechnic1.Name = "lbl_ETechnic1"
        Me.lbl_ETechnic1.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ETechnic1.TabIndex = 8
        Me.lbl_ETechnic1.Text = "航空："
        Me.lbl_ETechnic1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_E2
        '
        Me.GroupBox_E2.Controls.Add(Me.num_ETurn)
        Me.GroupBox_E2.Controls.Add(Me.num_EPower)
        Me.GroupBox_E2.Controls.Add(Me.num_EWeight)
        Me.GroupBox_E2.Controls.Add(Me.num_EPrice)
        Me.GroupBox_E2.Controls.Add(Me.lbl_ETurn)
        Me.GroupBox_E2.Controls.Add(Me.lbl_EPower)
        Me.GroupBox_E2.Controls.Add(Me.lbl_EWeight)
        Me.GroupBox_E2.Controls.Add(Me.lbl_EPrice)
        Me.GroupBox_E2.Location = New System.Drawing.Point(10, 114)
        Me.GroupBox_E2.Name = "GroupBox_E2"
        Me.GroupBox_E2.Size = New System.Drawing.Size(290, 98)
        Me.GroupBox_E2.TabIndex = 15
        Me.GroupBox_E2.TabStop = False
        Me.GroupBox_E2.Text = "动力属性"
        '
        'num_ETurn
        '
        Me.num_ETurn.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_ETurn.Location = New System.Drawing.Point(190, 65)
        Me.num_ETurn.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_ETurn.Name = "num_ETurn"
        Me.num_ETurn.Size = New System.Drawing.Size(80, 20)
        Me.num_ETurn.TabIndex = 7
        '
        'num_EPower
        '
        Me.num_EPower.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_EPower.Location = New System.Drawing.Point(190, 22)
        Me.num_EPower.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_EPower.Name = "num_EPower"
        Me.num_EPower.Size = New System.Drawing.Size(80, 20)
        Me.num_EPower.TabIndex = 6
        '
        'num_EWeight
        '
        Me.num_EWeight.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.num_EWeight.Location = New System.Drawing.Point(50, 65)
        Me.num_EWeight.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.num_EWeight.Name = "num_EWeight"
        Me.num_EWeight.Size = New System.Drawing.Size(80, 20)
        Me.num_EWeight.TabIndex = 5
        '
        'num_EPrice
        '
        Me.num_EPrice.Increment = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.num_EPrice.Location = New System.Drawing.Point(50, 22)
        Me.num_EPrice.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.num_EPrice.Name = "num_EPrice"
        Me.num_EPrice.Size = New System.Drawing.Size(80, 20)
        Me.num_EPrice.TabIndex = 4
        '
        'lbl_ETurn
        '
        Me.lbl_ETurn.Location = New System.Drawing.Point(150, 65)
        Me.lbl_ETurn.Name = "lbl_ETurn"
        Me.lbl_ETurn.Size = New System.Drawing.Size(100, 25)
        Me.lbl_ETurn.TabIndex = 3
        Me.lbl_ETurn.Text = "扭力："
        Me.lbl_ETurn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_EPower
        '
        Me.lbl_EPower.Location = New System.Drawing.Point(150, 22)
        Me.lbl_EPower.Name = "lbl_EPower"
        Me.lbl_EPower.Size = New System.Drawing.Size(100, 25)
        Me.lbl_EPower.TabIndex = 2
        Me.lbl_EPower.Text = "马力："
        Me.lbl_EPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_EWeight
        '
        Me.lbl_EWeight.Location = New System.Drawing.Point(10, 65)
        Me.lbl_EWeight.Name = "lbl_EWeight"
        Me.lbl_EWeight.Size = New System.Drawing.Size(100, 25)
        Me.lbl_EWeight.TabIndex = 1
        Me.lbl_EWeight.Text = "重量："
        Me.lbl_EWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_EPrice
        '
        Me.lbl_EPrice.Location = New System.Drawing.Point(10, 22)
        Me.lbl_EPrice.Name = "lbl_EPrice"
        Me.lbl_EPrice.Size = New System.Drawing.Size(100, 25)
        Me.lbl_EPrice.TabIndex = 0
        Me.lbl_EPrice.Text = "单价："
        Me.lbl_EPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_E1
        '
        Me.GroupBox_E1.Controls.Add(Me.cmb_EngineLevel)
        Me.GroupBox_E1.Controls.Add(Me.lbl_EngineLevel)
        Me.GroupBox_E1.Controls.Add(Me.cmb_EngineClass)
        Me.GroupBox_E1.Controls.Add(Me.lbl_EngineClass)
        Me.GroupBox_E1.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox_E1.Name = "GroupBox_E1"
        Me.GroupBox_E1.Size = New System.Drawing.Size(290, 98)
        Me.GroupBox_E1.TabIndex = 16
        Me.GroupBox_E1.TabStop = False
        '
        'cmb_EngineLevel
        '
        Me.cmb_EngineLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_EngineLevel.Items.AddRange(New Object() {"战舰デイーゼルI", "战舰デイーゼルII", "战舰デイーゼルIII", "战舰デイーゼルIV", "战舰デイーゼルV", "战舰デイーゼルVI", "战舰デイーゼルVII", "战舰デイーゼルVIII", "战舰デイーゼルα", "战舰デイーゼルβ", "战舰デイーゼルγ", "战舰デイーゼルδ", "战舰デイーゼルε", "战舰デイーゼルζ"})
        Me.cmb_EngineLevel.Location = New System.Drawing.Point(70, 65)
        Me.cmb_EngineLevel.Name = "cmb_EngineLevel"
        Me.cmb_EngineLevel.Size = New System.Drawing.Size(140, 21)
        Me.cmb_EngineLevel.TabIndex = 4
        '
        'lbl_EngineLevel
        '
        Me.lbl_EngineLevel.Location = New System.Drawing.Point(10, 65)
        Me.lbl_EngineLevel.Name = "lbl_EngineLevel"
        Me.lbl_EngineLevel.Size = New System.Drawing.Size(100, 25)
        Me.lbl_EngineLevel.TabIndex = 3
        Me.lbl_EngineLevel.Text = "动力等级："
        Me.lbl_EngineLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmb_EngineClass
        '
        Me.cmb_EngineClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_EngineClass.Location = New System.Drawing.Point(70, 22)
        Me.cmb_EngineClass.Name = "cmb_EngineClass"
        Me.cmb_EngineClass.Size = New System.Drawing.Size(100, 21)
        Me.cmb_EngineClass.TabIndex = 2
        '
        'lbl_EngineClass
        '
        Me.lbl_EngineClass.Location = New System.Drawing.Point(10, 22)
        Me.lbl_EngineClass.Name = "lbl_EngineClass"
        Me.lbl_EngineClass.Size = New System.Drawing.Size(100, 25)
        Me.lbl_EngineClass.TabIndex = 0
        Me.lbl_EngineClass.Text = "动力类型："
        Me.lbl_EngineClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tab_BackBridgeList
        '
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_TipH01)
        Me.tab_BackBridgeList.Controls.Add(Me.GroupBox_G)
        Me.tab_BackBridgeList.Controls.Add(Me.GroupBox_E)
        Me.tab_BackBridgeList.Controls.Add(Me.GroupBox_A)
        Me.tab_BackBridgeList.Controls.Add(Me.GroupBox_J)
        Me.tab_BackBridgeList.Controls.Add(Me.GroupBox_1)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J10)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J1)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J9)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J2)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J8)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J3)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J7)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J4)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J6)
        Me.tab_BackBridgeList.Controls.Add(Me.lbl_J5)
        Me.tab_BackBridgeList.Enabled = False
        Me.tab_BackBridgeList.Location = New System.Drawing.Point(4, 40)
        Me.tab_BackBridgeList.Name = "tab_BackBridgeList"
        Me.tab_BackBridgeList.Size = New System.Drawing.Size(507, 498)
        Me.tab_BackBridgeList.TabIndex = 6
        Me.tab_BackBridgeList.Text = "船后舰桥"
        Me.tab_BackBridgeList.UseVisualStyleBackColor = True
        '
        'lbl_TipH01
        '
        Me.lbl_TipH01.ForeColor = System.Drawing.Color.Blue
        Me.lbl_TipH01.Location = New System.Drawing.Point(390, 81)
        Me.lbl_TipH01.Name = "lbl_TipH01"
        Me.lbl_TipH01.Size = New System.Drawing.Size(105, 146)
        Me.lbl_TipH01.TabIndex = 56
        Me.lbl_TipH01.Text = "修改前请备份游戏Date\hlg6*目录下的HlgBackPara.znd文件。"
        '
        'GroupBox_G
        '
        Me.GroupBox_G.Controls.Add(Me.num_DG10)
        Me.GroupBox_G.Controls.Add(Me.num_DG9)
        Me.GroupBox_G.Controls.Add(Me.num_DG8)
        Me.GroupBox_G.Controls.Add(Me.num_DG7)
        Me.GroupBox_G.Controls.Add(Me.num_DG6)
        Me.GroupBox_G.Controls.Add(Me.num_DG5)
        Me.GroupBox_G.Controls.Add(Me.num_DG4)
        Me.GroupBox_G.Controls.Add(Me.num_DG3)
        Me.GroupBox_G.Controls.Add(Me.num_DG2)
        Me.GroupBox_G.Controls.Add(Me.num_DG1)
        Me.GroupBox_G.Location = New System.Drawing.Point(300, 76)
        Me.GroupBox_G.Name = "GroupBox_G"
        Me.GroupBox_G.Size = New System.Drawing.Size(80, 347)
        Me.GroupBox_G.TabIndex = 51
        Me.GroupBox_G.TabStop = False
        Me.GroupBox_G.Text = "德国"
    End Sub

End Class
