Module mod_ForceList
    Public AirForceSelected As Integer      '选中编队列表
    ''' <summary>
    ''' Both arrays hold 66 entries, indices 0 to 65, one per squadron record; a name stays Nothing
    ''' when its flag is false, and VB compares Nothing as equal to an empty string.
    ''' </summary>
    Private AirForceNames(65) As String     '存储航空部队的名称
    Private AirForceLevels(65) As String    '存储航空部队的等级
    Private ForceFormationNum As Integer    '编队已装备数目
    Private ForceFormationSeek As Integer   '编队在存档中的位置

    ''' <summary>
    ''' 读取编队列表信息
    ''' </summary>
    Public Sub ForceListLoad()
        ' Squadron records start at offset 709875 and sit 46 bytes apart; in each record the name
        ' is at +0, an existence flag at +32 and the level byte at +33.
        Dim index As Integer = 709875, isExist As Boolean
        Dim lvmForce As ListViewItem
        Dim count As Byte
        With WscTrainer
            .vlst_ForceList.Items.Clear()
            For count = 0 To 65
                FileStream.Seek(index + 32, IO.SeekOrigin.Begin)
                isExist = FileInput.ReadBoolean
                AirForceNames(count) = Nothing
                If isExist = True Then
                    FileStream.Seek(index, IO.SeekOrigin.Begin)
                    ' ReadChars decodes 15 characters with the reader's encoding, so the number of
                    ' bytes consumed depends on that encoding.
                    AirForceNames(count) = FileInput.ReadChars(15)
                End If
                FileStream.Seek(index + 33, IO.SeekOrigin.Begin)
                ' The level is read even when the flag is false, so empty slots still keep their
                ' stored level.
                AirForceLevels(count) = FileInput.ReadByte.ToString
                index += 46
            Next
            For count = 0 To 65
                lvmForce = New ListViewItem(count)
                If AirForceNames(count) <> "" Then
                    lvmForce.SubItems.Add("第 " & count + 1 & " 编队")
                    lvmForce.SubItems.Add(AirForceNames(count))
                    lvmForce.SubItems.Add(AirForceLevels(count))
                    ForceFormationNum += 1
                Else
                    lvmForce.SubItems.Add("未　编　队")
                    lvmForce.SubItems.Add("无")
                    lvmForce.SubItems.Add("0")
                End If
                .vlst_ForceList.Items.AddRange(New ListViewItem() {lvmForce})
            Next
        End With
    End Sub

    ''' <summary>
    ''' 保存部队等级
    ''' </summary>
    ''' <param name="flID">部队ID</param>
    Public Sub ForceLevelSave(ByVal flID As Byte)
        Dim fileseek As Integer
        ' For flID 2 the record starts at 709875 + 92 = 709967, so the level byte is written at
        ' 710000.
        fileseek = 709875 + 46 * flID
        OpenStreamOutput(FileName)
        FileStream.Seek(fileseek + 33, IO.SeekOrigin.Begin)
        ' Convert.ToByte rounds the Decimal value and throws OverflowException outside 0 to 255.
        FileOutput.Write(Convert.ToByte(WscTrainer.num_ForceLevel.Value))
        CloseStreamOutput()
    End Sub

    ''' <summary>
    ''' 读取编队信息
    ''' </summary>
    ''' <param name="ffID">编队ID</param>
    Public Sub ForceFormationLoad(ByVal ffID As Integer)
        Dim i As Byte
        Dim ffItem As ListViewItem
        Dim SlotSeek As Integer
        Dim Slots(31) As Integer
        Dim SquadronID As Int16
        ' Formation records are 66 bytes apart from offset 348; the first 64 bytes hold 32 UInt16
        ' slots, so ffID 1 reads bytes 414 to 477. The offset is kept for ForceFormationSave,
        ' which must run after this.
        ForceFormationSeek = 348 + 66 * ffID
        SlotSeek = ForceFormationSeek
        WscTrainer.vlst_ForceLoad.Items.Clear()
        FileStream.Seek(ForceFormationSeek, IO.SeekOrigin.Begin)
        For i = 0 To 31
            Slots(i) = FileInput.ReadUInt16
        Next
        For i = 0 To 31
            ffItem = New ListViewItem(i)
            ' 65535 marks an empty slot; the save routine writes the same value to clear slots.
            If Slots(i) <> 65535 Then
                ffItem.SubItems.Add("第 " & i + 1 & " 编队")
                FileStream.Seek(SlotSeek, IO.SeekOrigin.Begin)
                ' The slot is re-read as a signed Int16 from SlotSeek, which starts at the record and
                ' moves 2 bytes after every slot; values 0 to 65 index the arrays filled by
                ' ForceListLoad, which must run first.
                SquadronID = FileInput.ReadInt16
                If SquadronID = 65535 Then
                    ffItem.SubItems.Add("")
                ElseIf SquadronID >= 0 And SquadronID <= 63 Then
                    ffItem.SubItems.Add(AirForceNames(SquadronID))
                    ffItem.SubItems.Add(AirForceLevels(SquadronID))
                ElseIf SquadronID = 64 Then
                    ffItem.SubItems.Add(AirForceNames(64))
                    ffItem.SubItems.Add(AirForceLevels(SquadronID))
                ElseIf SquadronID = 65 Then
                    ffItem.SubItems.Add(AirForceNames(65))
                    ffItem.SubItems.Add(AirForceLevels(SquadronID))
                End If
            Else
                ffItem.SubItems.Add("未　装　载")
            End If
            SlotSeek += 2
            WscTrainer.vlst_ForceLoad.Items.AddRange(New ListViewItem() {ffItem})
        Next
    End Sub

    ''' <summary>
    ''' 保存编队信息
    ''' </summary>
    Public Sub ForceFormationSave()
        Dim fsi As Int16
        OpenStreamOutput(FileName)
        FileStream.Seek(ForceFormationSeek, IO.SeekOrigin.Begin)
        ' Column 2 holds the squadron name, and 无 is the text ForceListLoad gives unnamed
        ' squadrons, which leads to clearing all 32 slots.
        If WscTrainer.vlst_ForceList.FocusedItem.SubItems(2).Text <> "无" Then
            For fsi = 0 To 31
                FileOutput.Write(Convert.ToInt16(AirForceSelected))
            Next
        Else
            For fsi = 0 To 31
                FileOutput.Write(Convert.ToUInt16(65535))
            Next
        End If
        CloseStreamOutput()
    End Sub
End Module
