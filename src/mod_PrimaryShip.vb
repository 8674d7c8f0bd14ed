Imports System.IO

Module mod_PrimaryShip
    ''' <summary>
    ''' Start of the 12 ship records (512 bytes each) and of the auxiliary devices, set per edition
    ''' by chk_PrimaryShip.
    ''' </summary>
    Private PShipBase, AssistSeek As Integer
    ''' <summary>
    ''' Offset of the ship last loaded. PSWeaponLoad and the saves use it, so the ship must be loaded
    ''' first.
    ''' </summary>
    Private PShipSeek As Integer
    ''' <summary>
    ''' One count per chklst_AssistUser item, as AssistSetLoad read them.
    ''' </summary>
    Public AssistCount(23) As Integer

    ''' <summary>
    ''' Binds the ship and weapon pickers to the edition's lists and sets the offsets; any other
    ''' edition leaves them as they were.
    ''' </summary>
    Public Sub chk_PrimaryShip()
        If EditionCheck = 2 Then
            PShipBase = 18432
            AssistSeek = 24576
            WscTrainer.cmb_PShipID.DataSource = WscTrainer.cmb_PShipIDW2.Items
            WscTrainer.cmb_WeaponClass.DataSource = WscTrainer.cmb_WeaponClassW2.Items
        ElseIf EditionCheck = 3 Then
            PShipBase = 2048
            AssistSeek = 8192
            WscTrainer.cmb_PShipID.DataSource = WscTrainer.cmb_PShipIDW3.Items
            WscTrainer.cmb_WeaponClass.DataSource = WscTrainer.cmb_WeaponClassW3.Items
        End If
    End Sub

    ''' <summary>
    ''' Reads ship nShip through the open save stream. Engine and weights are only shown.
    ''' </summary>
    Public Sub PrimaryShipLoad(ByVal nShip As Integer)
        PShipSeek = PShipBase + 512 * nShip
        FileStream.Seek(PShipSeek, SeekOrigin.Begin)
        WscTrainer.cmb_ShipNationality.SelectedIndex = FileInput.ReadUInt16
        WscTrainer.cmb_ShipClass.SelectedIndex = FileInput.ReadUInt16
        ' The level list depends on the class, so it is filled before the level is chosen.
        cmb_ShipLevelRead()
        WscTrainer.cmb_ShipLevel.SelectedIndex = FileInput.ReadUInt16
        WscTrainer.lbl_PSEngine.Text = "动力：" & FileInput.ReadUInt16
        WscTrainer.num_ShipEndure.Value = FileInput.ReadUInt32
        WscTrainer.lbl_PSWeight.Text = "重量：" & FileInput.ReadUInt32
        WscTrainer.lbl_PSTWeight.Text = "总重量：" & FileInput.ReadUInt32
        ' Eleven UInt16 values from +20 to +40.
        WscTrainer.num_PWUShipSpeed.Value = FileInput.ReadUInt16
        WscTrainer.num_PWDShipSpeed.Value = FileInput.ReadUInt16
        WscTrainer.num_PWUSailTime.Value = FileInput.ReadUInt16
        WscTrainer.num_PWDSailTime.Value = FileInput.ReadUInt16
        WscTrainer.num_PSWaterUp.Value = FileInput.ReadUInt16
        WscTrainer.num_PSWaterDown.Value = FileInput.ReadUInt16
        WscTrainer.num_PSLead.Value = FileInput.ReadUInt16
        WscTrainer.num_ShipDock.Value = FileInput.ReadUInt16
        WscTrainer.num_TakeOffTime.Value = FileInput.ReadUInt16
        WscTrainer.num_DeckRecovery.Value = FileInput.ReadUInt16
        WscTrainer.num_SideRecovery.Value = FileInput.ReadUInt16
    End Sub

    ''' <summary>
    ''' Writes the editable fields of the ship last loaded.
    ''' </summary>
    Public Sub PrimaryShipSave()
        OpenStreamOutput(FileName)
        FileStream.Seek(PShipSeek, SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_ShipNationality.SelectedIndex))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_ShipClass.SelectedIndex))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_ShipLevel.SelectedIndex))
        FileStream.Seek(PShipSeek + 8, SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt32(WscTrainer.num_ShipEndure.Value))
        FileStream.Seek(PShipSeek + 20, SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_PWUShipSpeed.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_PWDShipSpeed.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_PWUSailTime.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_PWDSailTime.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_PSWaterUp.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_PSWaterDown.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_PSLead.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_ShipDock.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_TakeOffTime.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_DeckRecovery.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_SideRecovery.Value))
        CloseStreamOutput()
    End Sub

    ''' <summary>
    ''' Reads weapon slot nSlot (0–19) of the ship last loaded through the open save stream.
    ''' </summary>
    Public Sub PSWeaponLoad(ByVal nSlot As Integer)
        FileStream.Seek(PShipSeek + 64 + 8 * nSlot, SeekOrigin.Begin)
        WscTrainer.cmb_WeaponClass.SelectedIndex = FileInput.ReadUInt16
        WscTrainer.num_WeaponAmmo.Value = FileInput.ReadUInt16
        WscTrainer.num_WeaponShoot.Value = FileInput.ReadUInt16
    End Sub

    Public Sub PSWeaponSave(ByVal nSlot As Integer)
        OpenStreamOutput(FileName)
        FileStream.Seek(PShipSeek + 64 + 8 * nSlot, SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.cmb_WeaponClass.SelectedIndex))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WeaponAmmo.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WeaponShoot.Value))
        CloseStreamOutput()
    End Sub

    ''' <summary>
    ''' Reads the four device flags and the 24 device counts through the open save stream; a
    ''' device is checked when its count is above 0.
    ''' </summary>
    Public Sub AssistSetLoad()
        FileStream.Seek(AssistSeek, SeekOrigin.Begin)
        WscTrainer.chk_AssistSet1.Checked = (FileInput.ReadByte = 1)
        WscTrainer.chk_AssistSet2.Checked = (FileInput.ReadByte = 1)
        WscTrainer.chk_AssistSet3.Checked = (FileInput.ReadByte = 1)
        WscTrainer.chk_AssistSet4.Checked = (FileInput.ReadByte = 1)
        For i As Integer = 0 To 23
            AssistCount(i) = FileInput.ReadUInt16
            WscTrainer.chklst_AssistUser.SetItemChecked(i, AssistCount(i) > 0)
        Next
    End Sub

    ''' <summary>
    ''' Writes the four flags and the count of the device picked since the save was opened (the
    ''' pick enables num_AssistSet); with chk_AssistSetAll checked, num_AssistSetAll becomes the
    ''' count of every checked device.
    ''' </summary>
    Public Sub AssistSetSave()
        OpenStreamOutput(FileName)
        FileStream.Seek(AssistSeek, SeekOrigin.Begin)
        FileOutput.Write(Convert.ToByte(WscTrainer.chk_AssistSet1.Checked))
        FileOutput.Write(Convert.ToByte(WscTrainer.chk_AssistSet2.Checked))
        FileOutput.Write(Convert.ToByte(WscTrainer.chk_AssistSet3.Checked))
        FileOutput.Write(Convert.ToByte(WscTrainer.chk_AssistSet4.Checked))
        If WscTrainer.chklst_AssistUser.SelectedIndex >= 0 AndAlso WscTrainer.num_AssistSet.Enabled Then
            FileStream.Seek(AssistSeek + 4 + 2 * WscTrainer.chklst_AssistUser.SelectedIndex, SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt16(WscTrainer.num_AssistSet.Value))
        End If
        If WscTrainer.chk_AssistSetAll.Checked Then
            For Each nDevice As Integer In WscTrainer.chklst_AssistUser.CheckedIndices
                FileStream.Seek(AssistSeek + 4 + 2 * nDevice, SeekOrigin.Begin)
                FileOutput.Write(Convert.ToUInt16(WscTrainer.num_AssistSetAll.Value))
            Next
        End If
        CloseStreamOutput()
    End Sub
End Module
