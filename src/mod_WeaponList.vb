Imports System.IO

Module mod_WeaponList
    Public WeaponFileName As String
    ''' <summary>
    ''' True while the open save's folder has a weapon file; the weapon unlock needs it.
    ''' </summary>
    Public WeaponFileState As Boolean

    ''' <summary>
    ''' Field offsets inside one entry: 0 price then weight, 1 attack, range, load, spread and ammo,
    ''' 2 lock byte, 3 five technic values, 4 attack-mode byte. OpenFile copies the V2 or V3 values.
    ''' </summary>
    Public WeaponList(4) As Integer
    Public WeaponListV2() As Integer = {36, 42, 53, 54, 64}
    Public WeaponListV3() As Integer = {36, 44, 57, 58, 70}
    ''' <summary>
    ''' Index of the last entry and byte step between entries, set per edition by OpenFile.
    ''' </summary>
    Public WeaponListNumber, WeaponListStep As Short

    ''' <summary>
    ''' Offset of the entry last loaded. WeaponListSave writes there.
    ''' </summary>
    Private WeaponSeek As Integer

    ''' <summary>
    ''' Opens the weapon file, shows entry nWeapon and closes the file again.
    ''' </summary>
    Public Sub WeaponListLoad(ByVal nWeapon As Integer)
        WeaponSeek = WeaponListStep * nWeapon
        OpenStreamInput(WeaponFileName)

        FileStream.Seek(WeaponSeek + WeaponList(0), SeekOrigin.Begin)
        WscTrainer.num_WPPrice.Value = FileInput.ReadUInt32
        WscTrainer.num_WPWeight.Value = FileInput.ReadUInt16
        FileStream.Seek(WeaponSeek + WeaponList(1), SeekOrigin.Begin)
        WscTrainer.num_WPAttack.Value = FileInput.ReadUInt16
        WscTrainer.num_WPRange.Value = FileInput.ReadUInt16
        WscTrainer.num_WPLoad.Value = FileInput.ReadUInt16
        WscTrainer.num_WPSpread.Value = FileInput.ReadUInt16
        WscTrainer.num_WPAmmo.Value = FileInput.ReadUInt16
        FileStream.Seek(WeaponSeek + WeaponList(3), SeekOrigin.Begin)
        WscTrainer.num_WPTechnic1.Value = FileInput.ReadUInt16
        WscTrainer.num_WPTechnic2.Value = FileInput.ReadUInt16
        WscTrainer.num_WPTechnic3.Value = FileInput.ReadUInt16
        WscTrainer.num_WPTechnic4.Value = FileInput.ReadUInt16
        WscTrainer.num_WPTechnic5.Value = FileInput.ReadUInt16
        ' Attack modes are bits: 1 air, 2 ground, 4 ship, 8 underwater.
        FileStream.Seek(WeaponSeek + WeaponList(4), SeekOrigin.Begin)
        Dim nMode As Byte = FileInput.ReadByte
        WscTrainer.chk_WPA.Checked = (nMode And 1) <> 0
        WscTrainer.chk_WPG.Checked = (nMode And 2) <> 0
        WscTrainer.chk_WPS.Checked = (nMode And 4) <> 0
        WscTrainer.chk_WPU.Checked = (nMode And 8) <> 0

        CloseStreamInput()
    End Sub

    ''' <summary>
    ''' Writes the fields of the entry last loaded, in the same layout; the lock byte is left as it
    ''' is.
    ''' </summary>
    Public Sub WeaponListSave()
        OpenStreamOutput(WeaponFileName)

        FileStream.Seek(WeaponSeek + WeaponList(0), SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt32(WscTrainer.num_WPPrice.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPWeight.Value))
        FileStream.Seek(WeaponSeek + WeaponList(1), SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPAttack.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPRange.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPLoad.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPSpread.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPAmmo.Value))
        FileStream.Seek(WeaponSeek + WeaponList(3), SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPTechnic1.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPTechnic2.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPTechnic3.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPTechnic4.Value))
        FileOutput.Write(Convert.ToUInt16(WscTrainer.num_WPTechnic5.Value))
        FileStream.Seek(WeaponSeek + WeaponList(4), SeekOrigin.Begin)
        FileOutput.Write(Convert.ToByte(If(WscTrainer.chk_WPA.Checked, 1, 0) Or If(WscTrainer.chk_WPG.Checked, 2, 0) Or
                                        If(WscTrainer.chk_WPS.Checked, 4, 0) Or If(WscTrainer.chk_WPU.Checked, 8, 0)))

        CloseStreamOutput()
    End Sub

    ''' <summary>
    ''' Writes 0 into the lock byte of every entry, 0 to WeaponListNumber.
    ''' </summary>
    Public Sub AllWeaponSave()
        OpenStreamOutput(WeaponFileName)
        For nWeapon As Integer = 0 To WeaponListNumber
            FileStream.Seek(WeaponListStep * nWeapon + WeaponList(2), SeekOrigin.Begin)
            FileOutput.Write(Convert.ToByte(0))
        Next
        CloseStreamOutput()
    End Sub
End Module
