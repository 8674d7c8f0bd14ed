Module mod_ShipBoardList

    ''' <summary>
    ''' File that the load, save and bulk-save routines all open.
    ''' </summary>
    Public ShipBoardFileName As String
    ''' <summary>
    ''' SBClassIndex is the byte step between classes and SBLevelIndex the step between levels.
    ''' AllShipBoardSave also uses SBLevelIndex as the step between records, and ShipBoardNumber is
    ''' the number of records it visits.
    ''' </summary>
    Public SBClassIndex, SBLevelIndex, ShipBoardNumber As Short
    ''' <summary>
    ''' Set by ShipBoardListLoad and reused by ShipBoardListSave, so a save writes to the record
    ''' loaded most recently. Before any load all four are 0.
    ''' </summary>
    Dim ShipBoardSeekJ, ShipBoardSeekA, ShipBoardSeekE, ShipBoardSeekG, ShipBoardSeek As Integer

    ''' <summary>
    ''' Field offsets inside one record, as load and save use them: 0 price then weight, 1 cubage, 2
    ''' five technic values, 3 endure, 4 formation. It must hold the V2 or V3 values before a load.
    ''' </summary>
    Public SBSeekIndex(4) As Integer
    ''' <summary>
    ''' The two editions differ only in the endure and formation offsets (72/114 against 76/120).
    ''' Price takes 4 bytes at 36, so weight sits at 40, and the technic block covers 52–61.
    ''' </summary>
    Public SBSeekIndexV2() As Integer = {36, 44, 52, 72, 114}
    Public SBSeekIndexV3() As Integer = {36, 44, 52, 76, 120}
    ''' <summary>
    ''' Start offsets of the nation blocks in the order J, A, E, G. It must hold the V2 or V3 values
    ''' before a load.
    ''' </summary>
    Public SBoardNation(3) As Integer
    ''' <summary>
    ''' Nation blocks lie 18560 bytes apart in edition 2 and 32256 bytes apart in edition 3.
    ''' </summary>
    Public SBoardNationV2() As Integer = {0, 18560, 37120, 55680}
    Public SBoardNationV3() As Integer = {0, 32256, 64512, 96768}

    ''' <summary>
    ''' A field's offset is nation base + class × SBClassIndex + level × SBLevelIndex + field
    ''' offset. For nation A, class 2, level 3 with the V2 tables, price is at 18560 +
    ''' 2·SBClassIndex + 3·SBLevelIndex + 36.
    ''' </summary>
    Public Sub ShipBoardListLoad(ByVal SBClassValue As Integer, ByVal SBLevelValue As Integer)

        ' If the class is outside 0–7, the four offsets keep their values from the previous call,
        ' including its level step. The level step below then adds to them again.
        Select Case SBClassValue
            Case 0 To 7
                ShipBoardSeekJ = SBoardNation(0) + SBClassIndex * SBClassValue
                ShipBoardSeekA = SBoardNation(1) + SBClassIndex * SBClassValue
                ShipBoardSeekE = SBoardNation(2) + SBClassIndex * SBClassValue
                ShipBoardSeekG = SBoardNation(3) + SBClassIndex * SBClassValue
        End Select

        ' If the level is outside 0–13, no level step is added, and the offsets point at level 0
        ' of the chosen class.
        Select Case SBLevelValue
            Case 0 To 13
                ShipBoardSeekJ = ShipBoardSeekJ + SBLevelIndex * SBLevelValue
                ShipBoardSeekA = ShipBoardSeekA + SBLevelIndex * SBLevelValue
                ShipBoardSeekE = ShipBoardSeekE + SBLevelIndex * SBLevelValue
                ShipBoardSeekG = ShipBoardSeekG + SBLevelIndex * SBLevelValue
        End Select

        ' Opened here and closed at the end, unlike SecondaryShipLoad, which expects an open
        ' stream.
        OpenStreamInput(ShipBoardFileName)

        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(0), IO.SeekOrigin.Begin)
        ' Weight follows price directly in the file, so it is read without a new seek.
        WscTrainer.num_SBJPrice.Value = FileInput.ReadUInt32
        WscTrainer.num_SBJWeight.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(1), IO.SeekOrigin.Begin)
        WscTrainer.num_SBJCubage.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(2), IO.SeekOrigin.Begin)
        ' The five technic values are adjacent UInt16s, so one seek covers all of them.
        WscTrainer.num_SBJTechnic1.Value = FileInput.ReadUInt16
        WscTrainer.num_SBJTechnic2.Value = FileInput.ReadUInt16
        WscTrainer.num_SBJTechnic3.Value = FileInput.ReadUInt16
        WscTrainer.num_SBJTechnic4.Value = FileInput.ReadUInt16
        WscTrainer.num_SBJTechnic5.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(3), IO.SeekOrigin.Begin)
        WscTrainer.num_SBJEndure.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(4), IO.SeekOrigin.Begin)
        WscTrainer.num_SBJFormation.Value = FileInput.ReadUInt16

        ' Nations A, E and G repeat the J layout from their own base offsets.
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(0), IO.SeekOrigin.Begin)
        WscTrainer.num_SBAPrice.Value = FileInput.ReadUInt32
        WscTrainer.num_SBAWeight.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(1), IO.SeekOrigin.Begin)
        WscTrainer.num_SBACubage.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(2), IO.SeekOrigin.Begin)
        WscTrainer.num_SBATechnic1.Value = FileInput.ReadUInt16
        WscTrainer.num_SBATechnic2.Value = FileInput.ReadUInt16
        WscTrainer.num_SBATechnic3.Value = FileInput.ReadUInt16
        WscTrainer.num_SBATechnic4.Value = FileInput.ReadUInt16
        WscTrainer.num_SBATechnic5.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(3), IO.SeekOrigin.Begin)
        WscTrainer.num_SBAEndure.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(4), IO.SeekOrigin.Begin)
        WscTrainer.num_SBAFormation.Value = FileInput.ReadUInt16

        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(0), IO.SeekOrigin.Begin)
        WscTrainer.num_SBEPrice.Value = FileInput.ReadUInt32
        WscTrainer.num_SBEWeight.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(1), IO.SeekOrigin.Begin)
        WscTrainer.num_SBECubage.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(2), IO.SeekOrigin.Begin)
        WscTrainer.num_SBETechnic1.Value = FileInput.ReadUInt16
        WscTrainer.num_SBETechnic2.Value = FileInput.ReadUInt16
        WscTrainer.num_SBETechnic3.Value = FileInput.ReadUInt16
        WscTrainer.num_SBETechnic4.Value = FileInput.ReadUInt16
        WscTrainer.num_SBETechnic5.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(3), IO.SeekOrigin.Begin)
        WscTrainer.num_SBEEndure.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(4), IO.SeekOrigin.Begin)
        WscTrainer.num_SBEFormation.Value = FileInput.ReadUInt16

        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(0), IO.SeekOrigin.Begin)
        WscTrainer.num_SBGPrice.Value = FileInput.ReadUInt32
        WscTrainer.num_SBGWeight.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(1), IO.SeekOrigin.Begin)
        WscTrainer.num_SBGCubage.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(2), IO.SeekOrigin.Begin)
        WscTrainer.num_SBGTechnic1.Value = FileInput.ReadUInt16
        WscTrainer.num_SBGTechnic2.Value = FileInput.ReadUInt16
        WscTrainer.num_SBGTechnic3.Value = FileInput.ReadUInt16
        WscTrainer.num_SBGTechnic4.Value = FileInput.ReadUInt16
        WscTrainer.num_SBGTechnic5.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(3), IO.SeekOrigin.Begin)
        WscTrainer.num_SBGEndure.Value = FileInput.ReadUInt16
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(4), IO.SeekOrigin.Begin)
        WscTrainer.num_SBGFormation.Value = FileInput.ReadUInt16

        CloseStreamInput()

    End Sub

    ''' <summary>
    ''' Uses the offsets left by the last ShipBoardListLoad, in the same field order. Before any
    ''' load all four nation offsets are 0, so every nation writes over the same bytes.
    ''' </summary>
    Public Sub ShipBoardListSave()

        OpenStreamOutput(ShipBoardFileName)

        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(0), IO.SeekOrigin.Begin)
        ' Convert.ToUInt32 and Convert.ToUInt16 round the Decimal control value and throw
        ' OverflowException if the result does not fit the field width.
        FileOutput.Write(Convert.ToUInt32(WscTrainer.num_SBJPrice.Value))
        ' Weight is written straight after the 4-byte price, with no new seek, as on load.
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJWeight.Value))
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(1), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJCubage.Value))
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(2), IO.SeekOrigin.Begin)
        ' Five consecutive UInt16 writes fill the technic block, matching the single seek on load.
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJTechnic1.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJTechnic2.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJTechnic3.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJTechnic4.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJTechnic5.Value))
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(3), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJEndure.Value))
        FileStream.Seek(ShipBoardSeekJ + SBSeekIndex(4), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBJFormation.Value))

        ' The same layout is written for nations A, E and G from their own base offsets.
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(0), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt32(WscTrainer.num_SBAPrice.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBAWeight.Value))
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(1), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBACubage.Value))
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(2), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBATechnic1.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBATechnic2.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBATechnic3.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBATechnic4.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBATechnic5.Value))
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(3), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBAEndure.Value))
        FileStream.Seek(ShipBoardSeekA + SBSeekIndex(4), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBAFormation.Value))

        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(0), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt32(WscTrainer.num_SBEPrice.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBEWeight.Value))
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(1), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBECubage.Value))
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(2), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBETechnic1.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBETechnic2.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBETechnic3.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBETechnic4.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBETechnic5.Value))
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(3), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBEEndure.Value))
        FileStream.Seek(ShipBoardSeekE + SBSeekIndex(4), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBEFormation.Value))

        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(0), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt32(WscTrainer.num_SBGPrice.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGWeight.Value))
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(1), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGCubage.Value))
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(2), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGTechnic1.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGTechnic2.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGTechnic3.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGTechnic4.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGTechnic5.Value))
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(3), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGEndure.Value))
        FileStream.Seek(ShipBoardSeekG + SBSeekIndex(4), IO.SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SBGFormation.Value))

        CloseStreamOutput()

    End Sub

    ''' <summary>
    ''' Sets one byte to 0 in each of the ShipBoardNumber records, starting at file offset 0 and
    ''' stepping SBLevelIndex. Nation bases and class steps are not used.
    ''' </summary>
    Public Sub AllShipBoardSave()

        Dim j As Integer

        ShipBoardSeek = 0
        OpenStreamOutput(ShipBoardFileName)

        ' ShipBoardNumber 3 writes 3 bytes, at 51, 51+SBLevelIndex and 51+2·SBLevelIndex.
        For j = 0 To ShipBoardNumber - 1
            ' Offset 51 lies between the cubage field at 44 and the technic block at 52 in both
            ' editions' layouts.
            FileStream.Seek(ShipBoardSeek + 51, IO.SeekOrigin.Begin)
            FileOutput.Write(Convert.ToByte(0))
            ShipBoardSeek = ShipBoardSeek + SBLevelIndex
        Next j

        CloseStreamOutput()

    End Sub

End Module
