Partial Public Class WscTrainer

    ''' <summary>
    ''' Runs the file work of a handler; an error closes the shared stream, which the failing
    ''' routine left open, and is shown with ShowError instead of ending the program.
    ''' </summary>
    Private Sub FileJob(ByVal job As Action)
        ' The bare Catch takes any exception, and nothing after the failing call inside job runs,
        ' so a job that opens, works and closes skips its own close and depends on the cleanup
        ' below.
        Try
            job()
        Catch
            ' The check skips CloseStream when no stream is held; ShowError runs either way.
            If FileStream IsNot Nothing Then CloseStream()
            ShowError()
        End Try
    End Sub

    ''' <summary>
    ''' Runs a loader that reads through the open save stream, with the save opened around it.
    ''' </summary>
    Private Sub LoadFromSave(ByVal loader As Action)
        ' Opening, loading and closing share one FileJob, so a loader that throws still has its
        ' stream closed. Callers that save first use a separate FileJob for the save, so a failed
        ' save does not stop the reload that follows it.
        FileJob(Sub()
                    OpenStreamInput(FileName)
                    loader()
                    CloseStreamInput()
                End Sub)
    End Sub

    Private Sub menu_Open_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_Open.Click
        If OpenDialog.ShowDialog() = DialogResult.OK Then
            ' A refused or failed open keeps the save that was open before, so nothing is written
            ' into the chosen file.
            Dim sOpenName As String = FileName, bOpenState As Boolean = bFileState
            FileName = OpenDialog.FileName
            ' Clearing the flag first means an exception caught by FileJob, or an OpenFile that
            ' never sets bFileState, counts as a failed open.
            bFileState = False
            FileJob(AddressOf OpenFile)
            If bFileState = False Then
                FileName = sOpenName
                bFileState = bOpenState
            End If
        End If
    End Sub

    Private Sub menu_Updata_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_Updata.Click
        ' Reruns OpenFile on the current FileName. Unlike menu_Open, it does not keep FileName or
        ' bFileState to restore them afterwards.
        FileJob(AddressOf OpenFile)
    End Sub

    Private Sub menu_Exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_Exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves what the current tab shows. A tab that the open save left disabled shows nothing and
    ''' saves nothing; so does a squadron or custom plane not picked since the save was opened.
    ''' </summary>
    Private Sub menu_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_Save.Click
        ' The Select matches on tab Name strings, so a renamed tab page no longer matches any case
        ' and nothing is saved for it.
        If bFileState = False OrElse TabControl.SelectedTab.Enabled = False Then Exit Sub
        Select Case TabControl.SelectedTab.Name
            Case "tab_PlayerInfo"
                FileJob(AddressOf PlayerInfoSave)
            Case "tab_PrimaryShip"
                FileJob(AddressOf PrimaryShipSave)
            Case "tab_SecondaryShip"
                FileJob(AddressOf SecondaryShipSave)
            Case "tab_ForceFormation"
                ' ForceLevelSave runs only after a row was picked, because num_ForceLevel is
                ' enabled only by the force list selection handler. The list is reloaded either
                ' way, so it shows what the save now holds even when nothing was written.
                If num_ForceLevel.Enabled Then FileJob(Sub() ForceLevelSave(AirForceSelected))
                LoadFromSave(AddressOf ForceListLoad)
            Case "tab_DIYPlane"
                ' GroupBox_DIYPlane is enabled only by vlst_DIYPlane_SelectedIndexChanged, which
                ' sets DiyPlaneSelected first, so the index passed here comes from a real row.
                If GroupBox_DIYPlane.Enabled Then FileJob(Sub() DIYPlaneSave(DiyPlaneSelected))
                LoadFromSave(AddressOf DIYPlaneLoad)
            Case "tab_WeaponList"
                FileJob(AddressOf WeaponListSave)
            Case "tab_EngineList"
                FileJob(AddressOf EngineListSave)
            Case "tab_BackBridgeList"
                FileJob(AddressOf BBridgeListSave)
            Case "tab_ShipBoardList"
                FileJob(AddressOf ShipBoardListSave)
        End Select
    End Sub

    Private Sub menu_Weapon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_Weapon.Click
        ' Unlike the engine and ship board saves, this one is gated on a state flag rather than on
        ' a tab's Enabled property.
        If WeaponFileState Then FileJob(AddressOf AllWeaponSave)
    End Sub

    ''' <summary>
    ''' AllEngineSave moves the engine offset, so the shown engine is loaded again.
    ''' </summary>
    Private Sub menu_Engine_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_Engine.Click
        If tab_EngineList.Enabled Then
            FileJob(Sub()
                        AllEngineSave()
                        ' The reload is in the same job as the save, so it is skipped when
                        ' AllEngineSave throws.
                        EngineListLoad(cmb_EngineClass.SelectedIndex, cmb_EngineLevel.SelectedIndex)
                    End Sub)
        End If
    End Sub

    Private Sub menu_ShipBoard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menu_ShipBoard.Click
        If tab_ShipBoardList.Enabled Then
            FileJob(Sub()
                        AllShipBoardSave()
                        ' This reloads with the current class and level after the bulk save,
                        ' inside the same job, so a failed save skips the reload.
                        ShipBoardListLoad(cmb_ShipBoardClass.SelectedIndex, cmb_ShipBoardLevel.SelectedIndex)
                    End Sub)
        End If
    End Sub

    Private Sub btn_PassAllGate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_PassAllGate.Click
        FileJob(Sub()
                    ' The stream is opened for output around PassAllGate, not for input. It is
                    ' closed only when PassAllGate returns; otherwise FileJob closes it.
                    OpenStreamOutput(FileName)
                    PassAllGate()
                    CloseStreamOutput()
                End Sub)
    End Sub

    Private Sub chk_TechAll_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chk_TechAll.CheckedChanged
        ' This only stores the flag; no file work happens when the box changes.
        TechAll = chk_TechAll.Checked
    End Sub

    Private Sub cmb_PShipID_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_PShipID.SelectionChangeCommitted
        ' The ship and its first weapon slot are loaded during one open of the save. The combo is
        ' then pointed at slot 0 to match, and setting SelectedIndex in code does not raise
        ' SelectionChangeCommitted, so that slot is not loaded a second time.
        LoadFromSave(Sub()
                         PrimaryShipLoad(cmb_PShipID.SelectedIndex)
                         PSWeaponLoad(0)
                     End Sub)
        cmb_WeaponID.SelectedIndex = 0
    End Sub

    Private Sub cmb_ShipClass_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_ShipClass.SelectionChangeCommitted
        cmb_ShipLevelRead()
    End Sub

    Private Sub cmb_WeaponID_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_WeaponID.SelectionChangeCommitted
        ' This reloads only the chosen weapon slot of the ship already shown.
        LoadFromSave(Sub() PSWeaponLoad(cmb_WeaponID.SelectedIndex))
    End Sub

    Private Sub btn_WeaponSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_WeaponSave.Click
        ' This writes the slot named by cmb_WeaponID, with no reload afterwards.
        FileJob(Sub() PSWeaponSave(cmb_WeaponID.SelectedIndex))
    End Sub

    Private Sub chklst_AssistUser_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chklst_AssistUser.SelectedIndexChanged
        ' SelectedIndex is -1 when the selection is cleared. The spin box then keeps its last
        ' value and enabled state.
        If chklst_AssistUser.SelectedIndex >= 0 Then
            num_AssistSet.Value = AssistCount(chklst_AssistUser.SelectedIndex)
            num_AssistSet.Enabled = True
        End If
    End Sub

    Private Sub chk_AssistSetAll_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chk_AssistSetAll.CheckedChanged
        ' num_AssistSetAll can be edited only while the set-all box is checked.
        num_AssistSetAll.Enabled = chk_AssistSetAll.Checked
    End Sub

    ''' <summary>
    ''' Reloads the devices after saving, so the counts kept for selection show what was written.
    ''' </summary>
    Private Sub btn_AssistSetSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_AssistSetSave.Click
        FileJob(AddressOf AssistSetSave)
        LoadFromSave(AddressOf AssistSetLoad)
    End Sub

    Private Sub btn_Add_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Add.Click
        ' The same item is added again on each click, so lst_User may hold duplicates.
        If lst_List.SelectedItem IsNot Nothing Then lst_User.Items.Add(lst_List.SelectedItem)
    End Sub

    Private Sub btn_Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Remove.Click
        ' With nothing selected, SelectedIndex is -1 and nothing is removed.
        If lst_User.SelectedIndex >= 0 Then lst_User.Items.RemoveAt(lst_User.SelectedIndex)
    End Sub

    Private Sub btn_Clear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Clear.Click
        lst_User.Items.Clear()
    End Sub

    Private Sub cmb_AirForceForShip_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_AirForceForShip.SelectionChangeCommitted
        LoadFromSave(Sub() AirForceLoad(cmb_AirForceForShip.SelectedIndex))
    End Sub

    Private Sub btn_AirForceLoad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_AirForceLoad.Click
        Dim nCount As Integer
        ' TryParse fails on empty or non-integer text, and the range check then keeps nCount
        ' between 1 and 65535. For example, "70000" parses but is refused, while "12" passes.
        If lst_AirForce.SelectedIndex < 0 OrElse Not Integer.TryParse(txt_AirForceNumber.Text, nCount) OrElse nCount < 1 OrElse nCount > 65535 Then
            MsgBox("请选择飞机，并输入 1 到 65535 之间的整数数量。", MsgBoxStyle.Information, "注意")
            Exit Sub
        End If
        ' nCount is captured by the lambda after it has been checked. The reload that follows runs
        ' even if the save failed, so the list shows what the file holds.
        FileJob(Sub() AirForceSave(lst_AirForce.SelectedIndex, nCount))
        LoadFromSave(Sub() AirForceLoad(cmb_AirForceForShip.SelectedIndex))
    End Sub

    Private Sub cmb_ShipForceLoad_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_ShipForceLoad.SelectionChangeCommitted
        ' This loads the formation of the chosen ship in one open of the save.
        LoadFromSave(Sub() ForceFormationLoad(cmb_ShipForceLoad.SelectedIndex))
    End Sub

    Private Sub vlst_ForceList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vlst_ForceList.SelectedIndexChanged
        If vlst_ForceList.SelectedItems.Count > 0 Then
            AirForceSelected = vlst_ForceList.SelectedItems(0).Index
            ' The level is read from the text of the row's fourth column and converted with CInt.
            num_ForceLevel.Value = CInt(vlst_ForceList.SelectedItems(0).SubItems(3).Text)
            num_ForceLevel.Enabled = True
        End If
    End Sub

    Private Sub btn_ShipForceSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ShipForceSave.Click
        ' The formation is reloaded with the same ship index after the save, in a separate job, so
        ' it runs even when the save fails.
        FileJob(AddressOf ForceFormationSave)
        LoadFromSave(Sub() ForceFormationLoad(cmb_ShipForceLoad.SelectedIndex))
    End Sub

    Private Sub vlst_DIYPlane_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles vlst_DIYPlane.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared. The early exit then keeps
        ' DiyPlaneSelected and the group box as they were.
        If vlst_DIYPlane.SelectedItems.Count = 0 Then Exit Sub
        DiyPlaneSelected = vlst_DIYPlane.SelectedItems(0).Index
        ' Values come from the in-memory DiyPlaneData entry at the row's index, not from the save
        ' stream, so no file is opened here.
        With DiyPlaneData(DiyPlaneSelected)
            num_DPPrice.Value = .nPrice
            num_DPVoyage.Value = .nVoyage
            num_DPEndure.Value = .nEndure
            num_DPManeuver.Value = .nManeuver
            num_DPWeight.Value = .nWeight
            num_DPSpeed.Value = .nSpeed
            num_DPWaterUP.Value = .nWaterUP
            num_DPWaterDown.Value = .nWaterDown
            cmb_DPFixWeapon.SelectedIndex = .nFixWeapon
            cmb_DPLoadWeapon.SelectedIndex = .nLoadWeapon
            cmb_DPAssist1.SelectedIndex = .nAssist1
            cmb_DPAssist2.SelectedIndex = .nAssist2
            cmb_DPAssist3.SelectedIndex = .nAssist3
            cmb_DPRecovery.SelectedIndex = .nRecovery
            cmb_DPEngine.SelectedIndex = .nEngine
        End With
        ' Enabling the group box is what lets menu_Save write this plane.
        GroupBox_DIYPlane.Enabled = True
    End Sub

    Private Sub lst_WeaponList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lst_WeaponList.SelectedIndexChanged
        ' Unlike the ship and force handlers, these list loads go through FileJob alone, without
        ' LoadFromSave opening the save around them.
        If lst_WeaponList.SelectedIndex >= 0 Then FileJob(Sub() WeaponListLoad(lst_WeaponList.SelectedIndex))
    End Sub

    Private Sub cmb_Engine_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_EngineClass.SelectionChangeCommitted, cmb_EngineLevel.SelectionChangeCommitted
        ' One handler serves both combos, so changing either the class or the level reloads with
        ' the current pair.
        FileJob(Sub() EngineListLoad(cmb_EngineClass.SelectedIndex, cmb_EngineLevel.SelectedIndex))
    End Sub

    Private Sub cmb_SB_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_SBClass.SelectionChangeCommitted, cmb_SBLevel.SelectionChangeCommitted
        ' Both back bridge combos share this handler, and each change reloads with the current
        ' class and level.
        FileJob(Sub() BBridgeListLoad(cmb_SBClass.SelectedIndex, cmb_SBLevel.SelectedIndex))
    End Sub

    Private Sub cmb_ShipBoard_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_ShipBoardClass.SelectionChangeCommitted, cmb_ShipBoardLevel.SelectionChangeCommitted
        ' Both ship board combos share this handler, so a change to either reloads with the
        ' current class and level.
        FileJob(Sub() ShipBoardListLoad(cmb_ShipBoardClass.SelectedIndex, cmb_ShipBoardLevel.SelectedIndex))
    End Sub

End Class
