Module mod_Others

    ''' <summary>
    ''' 加载舰船等级
    ''' </summary>
    Public Sub cmb_ShipLevelRead()
        ' Clearing first keeps the picker from accumulating entries when the class changes
        ' repeatedly.
        WscTrainer.cmb_ShipLevel.Items.Clear()
        ' Each Case repeats the test on the same SelectedIndex, so the inner branch is fixed by
        ' the Case value; an index of -1 or above 7 matches no Case and leaves the picker empty.
        Select Case WscTrainer.cmb_ShipClass.SelectedIndex
            Case 0
                ' With index 0 the condition holds, so the twelve-entry list including 航空母舰VI and
                ' VII is loaded.
                If WscTrainer.cmb_ShipClass.SelectedIndex = 0 Or WscTrainer.cmb_ShipClass.SelectedIndex = 1 Then
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"航空母舰I", "航空母舰II", "航空母舰III", "航空母舰IV", "航空母舰V", "航空母舰VI", _
                                                                          "航空母舰VII", "航空母舰α", "特殊航空母舰I", "特殊航空母舰II", "特殊航空母舰III", "双胴航空母舰"})
                Else
                    ' The 没有此等级 placeholders keep the two lists the same length, so each grade
                    ' sits at the same index in both.
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"航空母舰I", "航空母舰II", "航空母舰III", "航空母舰IV", "航空母舰V", "没有此等级", _
                                                                          "没有此等级", "航空母舰α", "特殊航空母舰I", "特殊航空母舰II", "特殊航空母舰III", "双胴航空母舰"})
                End If
            Case 1
                ' With index 1 the test for 3 fails, so the thirteen-entry list with 战舰VIII is
                ' loaded.
                If WscTrainer.cmb_ShipClass.SelectedIndex = 3 Then
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"战舰I", "战舰II", "战舰III", "战舰IV", "战舰V", _
                                                                          "战舰VI", "战舰VII", "没有此等级", "ドリル战舰", "アヒル战舰", "小型战舰", "双胴战舰", "特殊战舰"})
                Else
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"战舰I", "战舰II", "战舰III", "战舰IV", "战舰V", _
                                                                          "战舰VI", "战舰VII", "战舰VIII", "ドリル战舰", "アヒル战舰", "小型战舰", "双胴战舰", "特殊战舰"})
                End If
            Case 2
                ' With index 2 the test for 1 or 3 fails, so the four-entry list with 航空战舰III is
                ' loaded.
                If WscTrainer.cmb_ShipClass.SelectedIndex = 1 Or WscTrainer.cmb_ShipClass.SelectedIndex = 3 Then
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"航空战舰I", "航空战舰II", "没有此等级", "巨大航空战舰"})
                Else
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"航空战舰I", "航空战舰II", "航空战舰III", "巨大航空战舰"})
                End If
            Case 3
                ' With index 3 the test for 2 fails, giving the fourteen entries that include
                ' 巡洋舰IX and 巡洋舰X.
                If WscTrainer.cmb_ShipClass.SelectedIndex = 2 Then
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"巡洋舰I", "巡洋舰II", "巡洋舰III", "巡洋舰IV", "巡洋舰V", "巡洋舰VI", _
                                                                          "巡洋舰VII", "巡洋舰VIII", "没有此等级", "没有此等级", "双胴巡洋舰", "特殊巡洋舰", _
                                                                          "大型巡洋舰", "大型特殊巡洋舰"})
                Else
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"巡洋舰I", "巡洋舰II", "巡洋舰III", "巡洋舰IV", "巡洋舰V", "巡洋舰VI", _
                                                                    "巡洋舰VII", "巡洋舰VIII", "巡洋舰IX", "巡洋舰X", "双胴巡洋舰", "特殊巡洋舰", "大型巡洋舰", "大型特殊巡洋舰"})
                End If
            Case 4
                ' With index 4 the test holds, so the twelve-entry list with 驱逐舰VII is loaded.
                If WscTrainer.cmb_ShipClass.SelectedIndex = 4 Then
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"驱逐舰I", "驱逐舰II", "驱逐舰III", "驱逐舰IV", "驱逐舰V", "驱逐舰VI", _
                                                                          "驱逐舰VII", "小型驱逐舰", "双胴驱逐舰", "超小型驱逐舰", "アヒル驱逐舰", "特殊驱逐舰"})
                Else
                    WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"驱逐舰I", "驱逐舰II", "驱逐舰III", "驱逐舰IV", "驱逐舰V", "驱逐舰VI", _
                                                                          "没有此等级", "小型驱逐舰", "双胴驱逐舰", "超小型驱逐舰", "アヒル驱逐舰", "特殊驱逐舰"})
                End If
            Case 5
                ' Classes 5 to 7 have one fixed list each, with no inner test.
                WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"潜水舰I", "潜水舰II", "潜水舰III", "潜水舰IV", "潜水舰V", "大型潜水舰", "巨大潜水舰"})
            Case 6
                WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"潜水航空母舰I", "潜水航空母舰II", "巨大潜水航空母舰"})
            Case 7
                WscTrainer.cmb_ShipLevel.Items.AddRange(New Object() {"超巨大战舰", "超巨大ドリル战舰", "超巨大航空战舰", "超巨大潜水舰"})
        End Select
    End Sub
End Module
