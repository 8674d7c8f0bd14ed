Imports System.IO

Module mod_PlayerInfo
    ''' <summary>
    ''' When True during an edition 3 save, five extra UInt16 values of 99 are written straight
    ''' after the five technology levels. Edition 2 saves never read it.
    ''' </summary>
    Public TechAll As Boolean

    ''' <summary>
    ''' Sets up the screen for the edition in EditionCheck and leaves it unchanged for any other
    ''' value. Run it before PlayerInfoLoad, because the stage-state list takes its stage names from
    ''' cmb_CurrentlyGate.Items.
    ''' </summary>
    Public Sub chk_PlayerInfo()
        If EditionCheck = 2 Then
            ' Polity and V10/V11 are only read and saved for edition 3, so their controls are
            ' disabled here and keep whatever values they last held.
            WscTrainer.cmb_Polity.Enabled = False
            WscTrainer.num_V10.Enabled = False
            WscTrainer.num_V11.Enabled = False
            ' Binds the current-stage dropdown to the edition 2 stage names held in another combo
            ' box, so a stage index read from the file selects the matching name.
            WscTrainer.cmb_CurrentlyGate.DataSource = WscTrainer.cmb_CurrentlyGateW2.Items
        ElseIf EditionCheck = 3 Then
            WscTrainer.cmb_Polity.Enabled = True
            WscTrainer.num_V10.Enabled = True
            WscTrainer.num_V11.Enabled = True
            WscTrainer.cmb_CurrentlyGate.DataSource = WscTrainer.cmb_CurrentlyGateW3.Items
        End If
    End Sub


    ''' <summary>
    ''' Fills the editing screen from the open save by seeking to fixed byte offsets and reading
    ''' little-endian integers through FileInput. Both editions share the offsets up to the current
    ''' stage at 116 and differ after that. An EditionCheck other than 2 or 3 reads nothing.
    ''' </summary>
    Public Sub PlayerInfoLoad()
        If EditionCheck = 2 Then
            'wsc2
            Dim I As Byte
            Dim Gate As Byte
            Dim GateItem As ListViewItem

            ' Clearing first stops a reload from appending a second set of 134 rows.
            WscTrainer.lstv_GateState.Items.Clear()
            'PlayerName
            FileStream.Seek(16, SeekOrigin.Begin)
            ' The name is 16 characters from offset 16, padding included. It only goes into the
            ' group box caption, and PlayerInfoSave never writes it back.
            WscTrainer.gb_BasicState.Text = "基本状态　玩家名称：" + New String(FileInput.ReadChars(16))
            'Difficulty
            FileStream.Seek(80, SeekOrigin.Begin)
            ' Difficulty is stored as a single bit flag. For example, a stored 4 selects index 2.
            ' Any value other than 1, 2, 4 or 8 leaves the previous selection in place. After this
            ' two-byte read the reader sits at 82, where nationality is read without a seek.
            Select Case FileInput.ReadUInt16
                Case 1
                    WscTrainer.cmb_Difficulty.SelectedIndex = 0
                Case 2
                    WscTrainer.cmb_Difficulty.SelectedIndex = 1
                Case 4
                    WscTrainer.cmb_Difficulty.SelectedIndex = 2
                Case 8
                    WscTrainer.cmb_Difficulty.SelectedIndex = 3
            End Select
            'Nationality
            WscTrainer.cmb_Nationality.SelectedIndex = FileInput.ReadUInt16
            'Exploit
            FileStream.Seek(86, SeekOrigin.Begin)
            ' Exploit is a UInt32 at 86–89. Assigning a value outside the control's
            ' Minimum/Maximum throws ArgumentOutOfRangeException.
            WscTrainer.num_Exploit.Value = FileInput.ReadUInt32
            'Budget
            FileStream.Seek(94, SeekOrigin.Begin)
            WscTrainer.num_Budget.Value = FileInput.ReadUInt32
            'MilitaryRank
            FileStream.Seek(110, SeekOrigin.Begin)
            ' The stored rank is used directly as the list index. A value at or beyond the item
            ' count throws.
            WscTrainer.cmb_MilitaryRank.SelectedIndex = FileInput.ReadUInt16
            'GateNum
            FileStream.Seek(116, SeekOrigin.Begin)
            ' The stored stage number is the index into the edition's stage-name list bound in
            ' chk_PlayerInfo.
            WscTrainer.cmb_CurrentlyGate.SelectedIndex = FileInput.ReadUInt16
            '$gate state
            FileStream.Seek(152, SeekOrigin.Begin)
            ' Reads 134 one-byte stage results at 152–285, one per stage in index order. Only a
            ' byte equal to 1 counts as passed and puts "○" in the last column. Any other value
            ' puts "X" in the middle column. The row text is the stage index and the name comes
            ' from Items(I), so the bound list needs at least 134 entries.
            For I = 0 To 133
                Gate = FileInput.ReadByte
                If Gate = 1 Then
                    GateItem = New ListViewItem(I)
                    GateItem.SubItems.Add(WscTrainer.cmb_CurrentlyGate.Items(I))
                    GateItem.SubItems.Add("")
                    GateItem.SubItems.Add("○")
                Else
                    GateItem = New ListViewItem(I)
                    GateItem.SubItems.Add(WscTrainer.cmb_CurrentlyGate.Items(I))
                    GateItem.SubItems.Add("X")
                    GateItem.SubItems.Add("")
                End If
                ' Rows are appended in loop order, so row n always describes stage n.
                WscTrainer.lstv_GateState.Items.AddRange(New ListViewItem() {GateItem})
            Next
            '@TechnicState
            FileStream.Seek(17382, SeekOrigin.Begin)
            ' Five consecutive UInt16 technology levels at 17382–17391, read in the same order
            ' PlayerInfoSave writes them.
            WscTrainer.num_TechnicState1.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState2.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState3.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState4.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState5.Value = FileInput.ReadUInt16
            '@BasicState2
            'V1-V9
            FileStream.Seek(521058, SeekOrigin.Begin)
            ' Nine contiguous UInt32 values at 521058–521093. Each read advances four bytes, so no
            ' seeks are needed between them.
            WscTrainer.num_V1.Value = FileInput.ReadUInt32
            WscTrainer.num_V2.Value = FileInput.ReadUInt32
            WscTrainer.num_V3.Value = FileInput.ReadUInt32
            WscTrainer.num_V4.Value = FileInput.ReadUInt32
            WscTrainer.num_V5.Value = FileInput.ReadUInt32
            WscTrainer.num_V6.Value = FileInput.ReadUInt32
            WscTrainer.num_V7.Value = FileInput.ReadUInt32
            WscTrainer.num_V8.Value = FileInput.ReadUInt32
            WscTrainer.num_V9.Value = FileInput.ReadUInt32
            '@FormationValue
            FileStream.Seek(521606, SeekOrigin.Begin)
            ' Formation value and battle count sit eight bytes apart. The four bytes between them
            ' are neither read nor written.
            WscTrainer.num_FormationValue.Value = FileInput.ReadUInt32
            'BattleNumber
            FileStream.Seek(521614, SeekOrigin.Begin)
            WscTrainer.num_BattleNumber.Value = FileInput.ReadUInt32
        ElseIf EditionCheck = 3 Then
            'wsc3
            Dim I As Byte
            Dim Gate As Byte
            Dim GateItem As ListViewItem

            WscTrainer.lstv_GateState.Items.Clear()
            'PlayerName
            FileStream.Seek(16, SeekOrigin.Begin)
            WscTrainer.gb_BasicState.Text = "基本状态　玩家名称：" + New String(FileInput.ReadChars(16))
            'Difficulty
            FileStream.Seek(80, SeekOrigin.Begin)
            Select Case FileInput.ReadUInt16
                Case 1
                    WscTrainer.cmb_Difficulty.SelectedIndex = 0
                Case 2
                    WscTrainer.cmb_Difficulty.SelectedIndex = 1
                Case 4
                    WscTrainer.cmb_Difficulty.SelectedIndex = 2
                Case 8
                    WscTrainer.cmb_Difficulty.SelectedIndex = 3
            End Select
            'Nationality
            WscTrainer.cmb_Nationality.SelectedIndex = FileInput.ReadUInt16
            'Exploit
            FileStream.Seek(86, SeekOrigin.Begin)
            WscTrainer.num_Exploit.Value = FileInput.ReadUInt32
            'Budget
            FileStream.Seek(94, SeekOrigin.Begin)
            WscTrainer.num_Budget.Value = FileInput.ReadUInt32
            'MilitaryRank
            FileStream.Seek(110, SeekOrigin.Begin)
            WscTrainer.cmb_MilitaryRank.SelectedIndex = FileInput.ReadUInt16
            'GateNum
            FileStream.Seek(116, SeekOrigin.Begin)
            WscTrainer.cmb_CurrentlyGate.SelectedIndex = FileInput.ReadUInt16
            '$gate state
            FileStream.Seek(146, SeekOrigin.Begin)
            ' Edition 3 stage results start at 146, six bytes earlier than in edition 2, and cover
            ' 146–279 with the same 1-means-passed rule.
            For I = 0 To 133
                Gate = FileInput.ReadByte
                If Gate = 1 Then
                    GateItem = New ListViewItem(I)
                    GateItem.SubItems.Add(WscTrainer.cmb_CurrentlyGate.Items(I))
                    GateItem.SubItems.Add("")
                    GateItem.SubItems.Add("○")
                Else
                    GateItem = New ListViewItem(I)
                    GateItem.SubItems.Add(WscTrainer.cmb_CurrentlyGate.Items(I))
                    GateItem.SubItems.Add("X")
                    GateItem.SubItems.Add("")
                End If
                WscTrainer.lstv_GateState.Items.AddRange(New ListViewItem() {GateItem})
            Next
            '@TechnicState
            FileStream.Seek(1142, SeekOrigin.Begin)
            ' In edition 3 the five technology levels are at 1142–1151.
            WscTrainer.num_TechnicState1.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState2.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState3.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState4.Value = FileInput.ReadUInt16
            WscTrainer.num_TechnicState5.Value = FileInput.ReadUInt16
            '@BasicState2
            'V1-V11
            FileStream.Seek(701733, SeekOrigin.Begin)
            ' Eleven contiguous UInt32 values at 701733–701776. V10 and V11 exist only in this
            ' edition.
            WscTrainer.num_V1.Value = FileInput.ReadUInt32
            WscTrainer.num_V2.Value = FileInput.ReadUInt32
            WscTrainer.num_V3.Value = FileInput.ReadUInt32
            WscTrainer.num_V4.Value = FileInput.ReadUInt32
            WscTrainer.num_V5.Value = FileInput.ReadUInt32
            WscTrainer.num_V6.Value = FileInput.ReadUInt32
            WscTrainer.num_V7.Value = FileInput.ReadUInt32
            WscTrainer.num_V8.Value = FileInput.ReadUInt32
            WscTrainer.num_V9.Value = FileInput.ReadUInt32
            WscTrainer.num_V10.Value = FileInput.ReadUInt32
            WscTrainer.num_V11.Value = FileInput.ReadUInt32
            '@FormationValue
            FileStream.Seek(702289, SeekOrigin.Begin)
            ' Same eight-byte spacing as edition 2, here at 702289 and 702297.
            WscTrainer.num_FormationValue.Value = FileInput.ReadUInt32
            'BattleNumber
            FileStream.Seek(702297, SeekOrigin.Begin)
            WscTrainer.num_BattleNumber.Value = FileInput.ReadUInt32
            'Polity
            FileStream.Seek(709495, SeekOrigin.Begin)
            ' Polity is a single byte at 709495, used as the list index. It appears only in
            ' edition 3.
            WscTrainer.cmb_Polity.SelectedIndex = FileInput.ReadByte
        End If
    End Sub

    ''' <summary>
    ''' Writes the screen back to the same offsets PlayerInfoLoad reads, between OpenStreamOutput
    ''' and CloseStreamOutput. The player name and stage results are not written. Each Convert call
    ''' throws OverflowException for a negative value, such as a SelectedIndex of -1, so a field
    ''' left unselected aborts the save partway.
    ''' </summary>
    Public Sub PlayerInfoSave()
        Call OpenStreamOutput(FileName)
        If EditionCheck = 2 Then
            'wsc2
            '@BasicState...prvious
            'Difficulty
            FileStream.Seek(80, SeekOrigin.Begin)
            ' This is the inverse of the load mapping: for example, index 2 writes 4. With no
            ' selection nothing is written here, and nationality still goes to 82.
            Select Case WscTrainer.cmb_Difficulty.SelectedIndex
                Case 0
                    FileOutput.Write(Convert.ToUInt16(1))
                Case 1
                    FileOutput.Write(Convert.ToUInt16(2))
                Case 2
                    FileOutput.Write(Convert.ToUInt16(4))
                Case 3
                    FileOutput.Write(Convert.ToUInt16(8))
            End Select
            'Nationality
            FileStream.Seek(82, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_Nationality.SelectedIndex))
            'Exploit
            FileStream.Seek(86, SeekOrigin.Begin)
            ' Convert.ToUInt32 rounds a fractional Decimal to the nearest whole number, with ties
            ' going to the even neighbour.
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_Exploit.Value))
            'Budget
            FileStream.Seek(94, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_Budget.Value))
            'MilitaryRank
            FileStream.Seek(110, SeekOrigin.Begin)
            ' Rank and current stage are written as their list indexes, mirroring the load.
            FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_MilitaryRank.SelectedIndex))
            'GateNum
            FileStream.Seek(116, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_CurrentlyGate.SelectedIndex))
            '@TechnicState
            FileStream.Seek(17382, SeekOrigin.Begin)
            ' Written in the order the load reads them, advancing two bytes each, to 17382–17391.
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState1.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState2.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState3.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState4.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState5.Value))
            '@BasicState2
            'V1-V9
            FileStream.Seek(521058, SeekOrigin.Begin)
            ' Nine UInt32 values, 36 bytes, from 521058. Edition 2 never writes V10 or V11.
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V1.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V2.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V3.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V4.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V5.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V6.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V7.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V8.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V9.Value))
            '@FormationValue
            FileStream.Seek(521606, SeekOrigin.Begin)
            ' Formation value and battle count are written at the same 521606 and 521614 the load
            ' uses.
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_FormationValue.Value))
            'BattleNumber
            FileStream.Seek(521614, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_BattleNumber.Value))
        ElseIf EditionCheck = 3 Then
            'wsc3
            '@BasicState...prvious
            'Difficulty
            FileStream.Seek(80, SeekOrigin.Begin)
            Select Case WscTrainer.cmb_Difficulty.SelectedIndex
                Case 0
                    FileOutput.Write(Convert.ToUInt16(1))
                Case 1
                    FileOutput.Write(Convert.ToUInt16(2))
                Case 2
                    FileOutput.Write(Convert.ToUInt16(4))
                Case 3
                    FileOutput.Write(Convert.ToUInt16(8))
            End Select
            'Nationality
            FileStream.Seek(82, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_Nationality.SelectedIndex))
            'Exploit
            FileStream.Seek(86, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_Exploit.Value))
            'Budget
            FileStream.Seek(94, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_Budget.Value))
            'MilitaryRank
            FileStream.Seek(110, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_MilitaryRank.SelectedIndex))
            'GateNum
            FileStream.Seek(116, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_CurrentlyGate.SelectedIndex))
            '@TechnicState
            FileStream.Seek(1142, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState1.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState2.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState3.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState4.Value))
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TechnicState5.Value))
            ' After the five levels the stream sits at 1152. The 99s therefore fill the next five
            ' UInt16 slots, 1152–1161, and leave the levels just taken from the screen as they
            ' are.
            If TechAll = True Then
                FileOutput.Write(Convert.ToUInt16(99))
                FileOutput.Write(Convert.ToUInt16(99))
                FileOutput.Write(Convert.ToUInt16(99))
                FileOutput.Write(Convert.ToUInt16(99))
                FileOutput.Write(Convert.ToUInt16(99))
            End If
            '@BasicState2
            'V1-V11
            FileStream.Seek(701733, SeekOrigin.Begin)
            ' Eleven UInt32 values, 44 bytes, from 701733, matching the edition 3 load.
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V1.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V2.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V3.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V4.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V5.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V6.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V7.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V8.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V9.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V10.Value))
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_V11.Value))
            '@FormationValue
            FileStream.Seek(702289, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_FormationValue.Value))
            'BattleNumber
            FileStream.Seek(702297, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt32(WscTrainer.num_BattleNumber.Value))
            'Polity
            FileStream.Seek(709495, SeekOrigin.Begin)
            ' Polity is written back as one byte holding the list index.
            FileOutput.Write(Convert.ToByte(WscTrainer.cmb_Polity.SelectedIndex))
        End If
        ' Closing comes after every write, and only once per save.
        Call CloseStreamOutput()
    End Sub

    ''' <summary>
    ''' Marks every stage as passed by writing 1, the value PlayerInfoLoad shows as "○". It neither
    ''' opens nor closes output itself, and it does not update the stage-state list, so the screen
    ''' shows the new results only after the next load.
    ''' </summary>
    Public Sub PassAllGate()
        Dim I As Int16
        If EditionCheck = 2 Then
            FileStream.Seek(152, SeekOrigin.Begin)
            ' Covers exactly the 134 bytes at 152–285 that the edition 2 load reads.
            For I = 0 To 133
                FileOutput.Write(Convert.ToByte(&H1))
            Next
        ElseIf EditionCheck = 3 Then
            ' Edition 3 first writes 1 into the twelve bytes at 120–131, which the load never
            ' reads. It then writes the 134 stage bytes at 146–279.
            FileStream.Seek(120, SeekOrigin.Begin)
            For I = 0 To 11
                FileOutput.Write(Convert.ToByte(&H1))
            Next
            FileStream.Seek(146, SeekOrigin.Begin)
            For I = 0 To 133
                FileOutput.Write(Convert.ToByte(&H1))
            Next
        End If
    End Sub
End Module
