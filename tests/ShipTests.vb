''' <summary>
''' Tests the primary ship, weapon, device and secondary ship tabs on sample saves. Ship records are
''' 512 bytes, starting at 2048 in edition 3 and 18432 in edition 2, with 8-byte weapon slots from
''' 64 bytes into a record. Pick and ClickButton raise the events a user's choice fires, so the
''' selection handlers load a record into the controls before a change is saved and refreshed.
''' </summary>
Public Class ShipTests
    <Fact>
    Public Sub ChosenShipShowsItsOwnValuesAndSaves()
        Dim sSave As String = OpenSample(3)
        Dim f = Form
        ' Ship 5 in edition 3 starts at 2048 + 512 × 5 = 4608; endurance is 8 bytes in, leadership
        ' 32 bytes in, and the first slot's ammo at 64 + 2.
        Dim nShip As Integer = 2048 + 512 * 5
        Pick(f.cmb_PShipID, 5)
        Assert.Equal(ReadAt(sSave, nShip + 8, 4), CLng(f.num_ShipEndure.Value))
        Assert.Equal(5, f.cmb_ShipClass.SelectedIndex)
        ' Class 5 offers seven levels, while class 6 in the next test offers three.
        Assert.Equal(7, f.cmb_ShipLevel.Items.Count)
        Assert.Equal(ReadAt(sSave, nShip + 64 + 2, 2), CLng(f.num_WeaponAmmo.Value))
        f.num_PSLead.Value = 4242
        SaveTab(f.tab_PrimaryShip)
        Assert.Equal(4242, ReadAt(sSave, nShip + 32, 2))
        ' Ship 0's leadership at 2048 + 32 is untouched, so only the chosen record is written.
        Assert.NotEqual(4242, ReadAt(sSave, 2048 + 32, 2))
        f.menu_Updata.PerformClick()
        ' Ship 5 is picked again after the refresh so its values are loaded back into the
        ' controls.
        Pick(f.cmb_PShipID, 5)
        Assert.Equal(4242D, f.num_PSLead.Value)
    End Sub

    <Fact>
    Public Sub ChangingTheClassRefillsTheLevels()
        OpenSample(2)
        Pick(Form.cmb_ShipClass, 6)
        Assert.Equal(3, Form.cmb_ShipLevel.Items.Count)
    End Sub

    <Fact>
    Public Sub WeaponSlotLoadsAndSaves()
        Dim sSave As String = OpenSample(2)
        Dim f = Form
        ' Ship 1, slot 3 in edition 2: 18432 + 512 + 64 + 8 × 3 = 19032; class at +0, ammo at +2,
        ' shoot at +4.
        Dim nSlot As Integer = 18432 + 512 + 64 + 8 * 3
        Pick(f.cmb_PShipID, 1)
        Pick(f.cmb_WeaponID, 3)
        Assert.Equal(ReadAt(sSave, nSlot, 2), CLng(f.cmb_WeaponClass.SelectedIndex))
        Assert.Equal(ReadAt(sSave, nSlot + 4, 2), CLng(f.num_WeaponShoot.Value))
        f.cmb_WeaponClass.SelectedIndex = 500
        f.num_WeaponAmmo.Value = 55
        ' The slot is written by its own button, not by the menu save.
        ClickButton("btn_WeaponSave")
        Assert.Equal(500, ReadAt(sSave, nSlot, 2))
        Assert.Equal(55, ReadAt(sSave, nSlot + 2, 2))
        f.menu_Updata.PerformClick()
        Pick(f.cmb_PShipID, 1)
        Pick(f.cmb_WeaponID, 3)
        Assert.Equal(55D, f.num_WeaponAmmo.Value)
    End Sub

    <Fact>
    Public Sub DeviceCountsAndFlagsSave()
        Dim sSave As String = OpenSample(2)
        Dim f = Form
        ' Device counts are two bytes each from 24580, device n at 24580 + 2n; byte 24577 is
        ' checked separately as a one-byte flag.
        Dim nDevices As Integer = 24576 + 4
        f.chklst_AssistUser.SelectedIndex = 3
        Assert.Equal(ReadAt(sSave, nDevices + 6, 2), CLng(f.num_AssistSet.Value))
        ' Selecting device 3 loads its count from 24580 + 6 and enables the count box.
        Assert.True(f.num_AssistSet.Enabled)
        f.chklst_AssistUser.SelectedIndex = 1
        f.num_AssistSet.Value = 77
        f.chk_AssistSet2.Checked = True
        f.chk_AssistSetAll.Checked = True
        Assert.True(f.num_AssistSetAll.Enabled)
        f.num_AssistSetAll.Value = 9
        Try
            ClickButton("btn_AssistSetSave")
        Finally
            ' The Finally clears set-all so later tests on the shared form are not affected.
            f.chk_AssistSetAll.Checked = False
        End Try
        ' After saving, device 1 holds 77, devices 0 and 3 hold the set-all value 9, and device 2
        ' stays 0.
        Assert.Equal(1, ReadAt(sSave, 24577, 1))
        Assert.Equal(77, ReadAt(sSave, nDevices + 2, 2))
        Assert.Equal(9, ReadAt(sSave, nDevices, 2))
        Assert.Equal(9, ReadAt(sSave, nDevices + 6, 2))
        Assert.Equal(0, ReadAt(sSave, nDevices + 4, 2))
        f.menu_Updata.PerformClick()
        Assert.True(f.chklst_AssistUser.GetItemChecked(1))
        Assert.True(f.chk_AssistSet2.Checked)
    End Sub

    <Fact>
    Public Sub SecondaryShipsAddRemoveAndClear()
        Dim sSave As String = OpenSample(2)
        Dim f = Form
        f.lst_List.SelectedIndex = 10
        ClickButton("btn_Add")
        f.lst_List.SelectedIndex = 20
        ClickButton("btn_Add")
        ' The sample holds five ships; 011 and 021 are appended at rows 5 and 6, so removing row 5
        ' drops 011.
        f.lst_User.SelectedIndex = 5
        ClickButton("btn_Remove")
        SaveTab(f.tab_SecondaryShip)
        f.menu_Updata.PerformClick()
        Assert.Equal(New Object() {"二代副船001", "二代副船006", "二代副船043", "二代副船101", "二代副船166", "二代副船021"},
                     f.lst_User.Items.Cast(Of Object).ToArray())
        ClickButton("btn_Clear")
        SaveTab(f.tab_SecondaryShip)
        f.menu_Updata.PerformClick()
        Assert.Equal(0, f.lst_User.Items.Count)
        ' After clearing, the two bytes at 521094 read 65535 (0xFFFF).
        Assert.Equal(65535, ReadAt(sSave, 521094, 2))
    End Sub
End Class
