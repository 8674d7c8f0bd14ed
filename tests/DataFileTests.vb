''' <summary>
''' Checks the data files beside the save, one tab each. A value in the file must appear in its
''' control, an edited value must land at its offset and survive reselecting the entry, and the
''' unlock menus must zero one byte per entry without changing the file length.
''' </summary>
Public Class DataFileTests
    Private Shared Function DataFile(ByVal sSave As String, ByVal sName As String) As String
        If sName = "Weapon.znd" Then Return Path.Combine(Path.GetDirectoryName(sSave), "Date", sName)
        Return Path.Combine(Path.GetDirectoryName(sSave), "Date", "hlg6data", sName)
    End Function

    <Fact>
    Public Sub WeaponLoadsSavesAndUnlocks()
        Dim sFile As String = DataFile(OpenSample(2), "Weapon.znd")
        Dim f = Form
        ' Edition 2 entries are 202 bytes. Entry 100 has price 1000 + 10 * 100 = 2000 at +36 and
        ' mode byte 1 + 100 Mod 15 = 11, which has bit 8 set.
        Dim nWeapon As Integer = 100 * 202
        f.lst_WeaponList.SelectedIndex = 100
        Assert.Equal(ReadAt(sFile, nWeapon + 36, 4), CLng(f.num_WPPrice.Value))
        Assert.Equal(ReadAt(sFile, nWeapon + 64, 1) And 8, If(f.chk_WPU.Checked, 8L, 0L))
        f.num_WPAttack.Value = 999
        f.chk_WPA.Checked = True
        f.chk_WPG.Checked = False
        f.chk_WPS.Checked = False
        f.chk_WPU.Checked = True
        SaveTab(f.tab_WeaponList)
        Assert.Equal(999, ReadAt(sFile, nWeapon + 42, 2))
        ' Air 1 Or underwater 8 gives 9.
        Assert.Equal(9, ReadAt(sFile, nWeapon + 64, 1))
        f.lst_WeaponList.SelectedIndex = 0
        f.lst_WeaponList.SelectedIndex = 100
        Assert.Equal(999D, f.num_WPAttack.Value)
        f.menu_Weapon.PerformClick()
        For i As Integer = 0 To 514
            ' The 202-byte entries run from 0 to 514, and each one's byte at +53 becomes 0.
            Assert.Equal(0, ReadAt(sFile, 202 * i + 53, 1))
        Next
        Assert.Equal(515 * 202, New FileInfo(sFile).Length)
    End Sub

    <Fact>
    Public Sub EngineLoadsAndSavesTheChosenEntry()
        Dim sFile As String = DataFile(OpenSample(3), "HlgEnginePara.znd")
        Dim f = Form
        ' With 14 levels per class, class 12 level 13 is entry 181, the last of the 182
        ' seventy-byte entries.
        Dim nEngine As Integer = (12 * 14 + 13) * 70
        Pick(f.cmb_EngineClass, 12)
        Pick(f.cmb_EngineLevel, 13)
        Assert.Equal(ReadAt(sFile, nEngine + 36, 4), CLng(f.num_EPrice.Value))
        f.num_EPower.Value = 4321
        SaveTab(f.tab_EngineList)
        Assert.Equal(4321, ReadAt(sFile, nEngine + 42, 2))
        Pick(f.cmb_EngineLevel, 0)
        Pick(f.cmb_EngineLevel, 13)
        Assert.Equal(4321D, f.num_EPower.Value)
    End Sub

    <Theory>
    <InlineData(2, 112, 64)>
    <InlineData(3, 182, 70)>
    Public Sub EngineUnlockClearsEveryEntryAndNoMore(ByVal nEdition As Integer, ByVal nEngines As Integer, ByVal nStep As Integer)
        Dim sFile As String = DataFile(OpenSample(nEdition), "HlgEnginePara.znd")
        Form.menu_Engine.PerformClick()
        For i As Integer = 0 To nEngines - 1
            Assert.Equal(0, ReadAt(sFile, nStep * i + &H2F, 1))
        Next
        Assert.Equal(nEngines * nStep, New FileInfo(sFile).Length)
    End Sub

    <Fact>
    Public Sub BackBridgeLoadsAndSavesAllFourNations()
        Dim sFile As String = DataFile(OpenSample(2), "HlgBackPara.znd")
        Dim f = Form
        ' Class 2 level 9 sits at 2 * 760 + 9 * 76 = 2204 inside each nation block, and the blocks
        ' start at 0, 2280, 4560 and 6840.
        Dim nEntry As Integer = 2 * &H2F8 + 9 * &H4C
        Pick(f.cmb_SBClass, 2)
        Pick(f.cmb_SBLevel, 9)
        ' The controls map to different nation blocks: num_DG10 to the fourth block's fifth
        ' technic value, num_DA3 to +44 of the second, and num_DJ1 to the first block's price. One
        ' save writes all of them.
        Assert.Equal(ReadAt(sFile, 6840 + nEntry + 52 + 8, 2), CLng(f.num_DG10.Value))
        f.num_DA3.Value = 111
        f.num_DJ1.Value = 70000
        SaveTab(f.tab_BackBridgeList)
        Assert.Equal(111, ReadAt(sFile, 2280 + nEntry + 44, 2))
        Assert.Equal(70000, ReadAt(sFile, nEntry + 36, 4))
        Pick(f.cmb_SBLevel, 0)
        Pick(f.cmb_SBLevel, 9)
        Assert.Equal(111D, f.num_DA3.Value)
    End Sub

    <Fact>
    Public Sub ShipBoardLoadsSavesAndUnlocks()
        Dim sFile As String = DataFile(OpenSample(3), "HlgShipPara.znd")
        Dim f = Form
        ' Class 7 level 13 sits at 7 * 4032 + 13 * 126 = 29862 within a 32256-byte nation block.
        Dim nEntry As Integer = 7 * &HFC0 + 13 * &H7E
        Pick(f.cmb_ShipBoardClass, 7)
        Pick(f.cmb_ShipBoardLevel, 13)
        ' The record's index is 32 * 31 + 13 = 1005, so the sample stores 1 + 1005 Mod 30 = 16 at
        ' +120.
        Assert.Equal(ReadAt(sFile, 96768 + nEntry + 120, 2), CLng(f.num_SBGFormation.Value))
        f.num_SBEEndure.Value = 2222
        SaveTab(f.tab_ShipBoardList)
        Assert.Equal(2222, ReadAt(sFile, 64512 + nEntry + 76, 2))
        Pick(f.cmb_ShipBoardLevel, 0)
        Pick(f.cmb_ShipBoardLevel, 13)
        Assert.Equal(2222D, f.num_SBEEndure.Value)
        f.menu_ShipBoard.PerformClick()
        For i As Integer = 0 To 1023
            ' 4 nations x 8 classes x 32 records gives 1024 bytes at +51.
            Assert.Equal(0, ReadAt(sFile, &H7E * i + 51, 1))
        Next
        Assert.Equal(1024 * &H7E, New FileInfo(sFile).Length)
    End Sub
End Class
