''' <summary>
''' Exercises the player-information tab on fresh sample saves of editions 2 and 3: each test opens
''' its own sample, sets controls, saves the tab through the save menu, reads raw little-endian
''' bytes back with ReadAt, and clicks refresh to confirm the controls reload what was written. All
''' tests share the form's default instance and the global open-file flag.
''' </summary>
Public Class PlayerInfoTests
    <Fact>
    Public Sub SaveAndRefreshRoundTripEdition2()
        Dim sSave As String = OpenSample(2)
        Dim f = Form
        f.cmb_Difficulty.SelectedIndex = 0
        f.num_Exploit.Value = 777
        f.num_TechnicState5.Value = 555
        f.num_V9.Value = 9999
        f.cmb_CurrentlyGate.SelectedIndex = 133
        SaveTab(f.tab_PlayerInfo)
        ' Difficulty index 0 is written as the value 1; ReadAt builds the number from the highest
        ' byte down, so offsets are little-endian.
        Assert.Equal(1, ReadAt(sSave, 80, 2))
        Assert.Equal(777, ReadAt(sSave, 86, 4))
        ' In edition 2 these fields sit far from the player block: technic state 5 at 17382 + 8
        ' and V9 at 521058 + 32.
        Assert.Equal(555, ReadAt(sSave, 17382 + 8, 2))
        Assert.Equal(9999, ReadAt(sSave, 521058 + 32, 4))
        f.menu_Updata.PerformClick()
        Assert.Equal(0, f.cmb_Difficulty.SelectedIndex)
        Assert.Equal(777D, f.num_Exploit.Value)
        Assert.Equal(9999D, f.num_V9.Value)
        ' Gate index 133 reloads with the label ending in 134, so the combo is zero-based while
        ' its labels count from one.
        Assert.Equal("二代关卡134", f.cmb_CurrentlyGate.Text)
        ' A difficulty with no selection keeps its bytes, and nationality still goes to 82.
        f.cmb_Difficulty.SelectedIndex = -1
        f.cmb_Nationality.SelectedIndex = 3
        SaveTab(f.tab_PlayerInfo)
        Assert.Equal(1, ReadAt(sSave, 80, 2))
        Assert.Equal(3, ReadAt(sSave, 82, 2))
    End Sub

    <Fact>
    Public Sub SaveAndRefreshRoundTripEdition3WithAllTechnology()
        Dim sSave As String = OpenSample(3)
        Dim f = Form
        f.cmb_Polity.SelectedIndex = 3
        f.num_V10.Value = 1234
        f.num_V11.Value = 4321
        f.num_TechnicState1.Value = 7
        ' chk_TechAll is Private to the form, so it is found by name; the Finally clears it so
        ' later tests on the shared form do not save all technology.
        Find(Of CheckBox)("chk_TechAll").Checked = True
        Try
            SaveTab(f.tab_PlayerInfo)
        Finally
            Find(Of CheckBox)("chk_TechAll").Checked = False
        End Try
        ' Edition 3 stores polity as one byte at 709495 and technic state 1 at 1142; with TechAll
        ' set, each of the five two-byte levels at 1152, 1154 … 1160 becomes 99.
        Assert.Equal(3, ReadAt(sSave, 709495, 1))
        Assert.Equal(7, ReadAt(sSave, 1142, 2))
        For i As Integer = 0 To 4
            Assert.Equal(99, ReadAt(sSave, 1152 + 2 * i, 2))
        Next
        f.menu_Updata.PerformClick()
        Assert.Equal(3, f.cmb_Polity.SelectedIndex)
        Assert.Equal(1234D, f.num_V10.Value)
        Assert.Equal(4321D, f.num_V11.Value)
    End Sub

    <Fact>
    Public Sub SaveWithoutTechAllLeavesTheBytesAfterTheLevels()
        Dim sSave As String = OpenSample(3)
        SaveTab(Form.tab_PlayerInfo)
        ' Without TechAll, the level at 1152 keeps the sample's 0.
        Assert.Equal(0, ReadAt(sSave, 1152, 2))
    End Sub

    <Theory>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub PassAllGateMarksEveryStagePassed(ByVal nEdition As Integer)
        OpenSample(nEdition)
        ClickButton("btn_PassAllGate")
        Form.menu_Updata.PerformClick()
        ' Both editions list 134 gates after the refresh, and every row's fourth column must show
        ' the passed mark.
        Assert.Equal(134, Form.lstv_GateState.Items.Count)
        For Each oRow As ListViewItem In Form.lstv_GateState.Items
            Assert.Equal("○", oRow.SubItems(3).Text)
        Next
    End Sub

    <Fact>
    Public Sub SaveIsRefusedWithoutAnOpenSave()
        Dim sSave As String = OpenSample(2)
        ' Clearing the open-file flag makes the save command write nothing; the flag is set back
        ' right after so later tests see an open save.
        bFileState = False
        Form.num_Exploit.Value = 4
        SaveTab(Form.tab_PlayerInfo)
        bFileState = True
        Assert.NotEqual(4, ReadAt(sSave, 86, 4))
    End Sub
End Class
