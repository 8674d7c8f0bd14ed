''' <summary>
''' Drives the form against a freshly written sample save and checks both the bytes that land in the
''' save and what the lists show after a reload. Edition 2 covers per-ship plane slots, and edition
''' 3 covers formations, squadron existence and level, and custom planes.
''' </summary>
Public Class AirForceTests
    <Fact>
    Public Sub Edition2AirForceStoresAPlaneInANewOrItsOwnSlot()
        Dim sSave As String = OpenSample(2)
        Dim f = Form
        ' Ship 2's record holds 16 four-byte slots, and the sample fills (2 Mod 4) + 1 = 3 of them
        ' with planes 6, 11 and 16 and counts 21, 22 and 23.
        Dim nShip As Integer = 26624 + 64 * 2
        Pick(f.cmb_AirForceForShip, 2)
        Assert.Equal(3, f.lst_AirForceLoaded.Items.Count)
        f.lst_AirForce.SelectedIndex = 30
        f.txt_AirForceNumber.Text = "123"
        ClickButton("btn_AirForceLoad")
        ' A plane the ship does not carry yet goes into the first empty slot, slot 3, with the
        ' plane at +12 and the count at +14.
        Assert.Equal(30, ReadAt(sSave, nShip + 12, 2))
        Assert.Equal(123, ReadAt(sSave, nShip + 14, 2))
        ' Picking the plane already in slot 0 rewrites only that slot's count at +2 and takes no
        ' new slot.
        f.lst_AirForce.SelectedIndex = CInt(ReadAt(sSave, nShip, 2))
        f.txt_AirForceNumber.Text = "5"
        ClickButton("btn_AirForceLoad")
        Assert.Equal(5, ReadAt(sSave, nShip + 2, 2))
        f.menu_Updata.PerformClick()
        Pick(f.cmb_AirForceForShip, 2)
        Assert.Equal(4, f.lst_AirForceLoaded.Items.Count)
        ' Plane 30 is listed as 31, and the counts read 5, 22, 23 and 123.
        Assert.Equal("舰载机31", f.lst_AirForceLoaded.Items(3))
        Assert.Equal(New Object() {5, 22, 23, 123}, f.lst_AirForceNumber.Items.Cast(Of Object).ToArray())
    End Sub

    <Fact>
    Public Sub Edition3FormationTakesTheFocusedSquadron()
        Dim sSave As String = OpenSample(3)
        Dim f = Form
        ShowTab(f.tab_ForceFormation)
        f.vlst_ForceList.Items(9).Selected = True
        f.vlst_ForceList.Items(9).Focused = True
        Pick(f.cmb_ShipForceLoad, 4)
        ClickButton("btn_ShipForceSave")
        For i As Integer = 0 To 31
            ' Ship 4's formation is 32 two-byte slots from 348 + 66 * 4, and saving with squadron
            ' 9 focused fills every one of them.
            Assert.Equal(9, ReadAt(sSave, 348 + 66 * 4 + 2 * i, 2))
        Next
        f.menu_Updata.PerformClick()
        Pick(f.cmb_ShipForceLoad, 4)
        Assert.Equal("Air Squadron 09", f.vlst_ForceLoad.Items(31).SubItems(2).Text.Trim(ChrW(0)))
        ' A squadron that does not exist empties the formation.
        f.vlst_ForceList.Items(3).Selected = True
        ' Squadron 3 is not among the sample's squadrons, so its flag byte at +32 is 0.
        f.vlst_ForceList.Items(3).Focused = True
        ClickButton("btn_ShipForceSave")
        Assert.Equal(65535, ReadAt(sSave, 348 + 66 * 4 + 2 * 31, 2))
        Assert.Equal("未　装　载", f.vlst_ForceLoad.Items(0).SubItems(1).Text)
        ' A filled slot after an empty one shows its own squadron.
        Dim abSave() As Byte = File.ReadAllBytes(sSave)
        ' This writes 9 as a little-endian UInt16 into slot 1 while slot 0 stays 65535, and
        ' picking the ship again rereads the file.
        abSave(348 + 66 * 4 + 2) = 9
        abSave(348 + 66 * 4 + 3) = 0
        File.WriteAllBytes(sSave, abSave)
        Pick(f.cmb_ShipForceLoad, 4)
        Assert.Equal("Air Squadron 09", f.vlst_ForceLoad.Items(1).SubItems(2).Text.Trim(ChrW(0)))
    End Sub

    <Fact>
    Public Sub SquadronMissingInTheNextSaveShowsEmptyAndClearsAFormation()
        Dim sSave As String = OpenSample(3)
        Dim abSave() As Byte = File.ReadAllBytes(sSave)
        ' Squadron 5 exists in the sample; zeroing its flag byte and reopening makes it read as
        ' missing, so saving it writes 65535 into slot 0.
        abSave(709875 + 46 * 5 + 32) = 0
        File.WriteAllBytes(sSave, abSave)
        OpenFile()
        Dim f = Form
        ShowTab(f.tab_ForceFormation)
        Assert.Equal("无", f.vlst_ForceList.Items(5).SubItems(2).Text)
        f.vlst_ForceList.Items(5).Selected = True
        f.vlst_ForceList.Items(5).Focused = True
        Pick(f.cmb_ShipForceLoad, 3)
        ClickButton("btn_ShipForceSave")
        Assert.Equal(65535, ReadAt(sSave, 348 + 66 * 3, 2))
    End Sub

    <Fact>
    Public Sub SquadronLevelSavesForTheSelectedSquadron()
        Dim sSave As String = OpenSample(3)
        Dim f = Form
        ShowTab(f.tab_ForceFormation)
        f.vlst_ForceList.Items(17).Selected = True
        ' The sample stores 17 + 1 = 18 at +33.
        Assert.Equal(ReadAt(sSave, 709875 + 46 * 17 + 33, 1), CLng(f.num_ForceLevel.Value))
        Assert.True(f.num_ForceLevel.Enabled)
        f.num_ForceLevel.Value = 42
        SaveTab(f.tab_ForceFormation)
        Assert.Equal(42, ReadAt(sSave, 709875 + 46 * 17 + 33, 1))
        Assert.Equal("42", f.vlst_ForceList.Items(17).SubItems(3).Text)
    End Sub

    <Fact>
    Public Sub CustomPlaneShowsAndSavesTheSelectedSlot()
        Dim sSave As String = OpenSample(3)
        Dim f = Form
        ' Slot 4 holds class 3, price 50000 + 4000 = 54000 at +&H4C and engine 1 + (4 + 4) Mod 16
        ' = 9 at +&H80.
        Dim nPlane As Integer = &HAE633 + &H84 * 4
        ShowTab(f.tab_DIYPlane)
        f.vlst_DIYPlane.Items(4).Selected = True
        Assert.True(f.GroupBox_DIYPlane.Enabled)
        Assert.Equal(ReadAt(sSave, nPlane + &H4C, 4), CLng(f.num_DPPrice.Value))
        Assert.Equal(ReadAt(sSave, nPlane + &H80, 2), CLng(f.cmb_DPEngine.SelectedIndex))
        f.num_DPSpeed.Value = 777
        f.cmb_DPEngine.SelectedIndex = 16
        SaveTab(f.tab_DIYPlane)
        Assert.Equal(777, ReadAt(sSave, nPlane + &H5E, 2))
        Assert.Equal(16, ReadAt(sSave, nPlane + &H80, 2))
        ' The tab save also updates the in-memory slot.
        Assert.Equal(777, DiyPlaneData(4).nSpeed)
    End Sub
End Class
