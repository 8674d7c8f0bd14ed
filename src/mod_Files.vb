Option Explicit On
Option Strict On

Imports System.IO
Imports WscTrainer.mod_CheckEdition
Imports WscTrainer.mod_PlayerInfo
Imports WscTrainer.mod_AirForceForIIEX
Imports WscTrainer.mod_PrimaryShip
Imports WscTrainer.mod_SecondaryShip
Imports WscTrainer.mod_WeaponList
Imports WscTrainer.mod_ForceList
Imports WscTrainer.mod_EngineList
Imports WscTrainer.mod_BBridgeList
Imports WscTrainer.mod_ShipBoardList

Module mod_Files
    ''' <summary>
    ''' Becomes True only after the signature check in OpenFile passes.
    ''' </summary>
    Public bFileState As Boolean
    Public FileName As String
    Public FilePath As String
    ''' <summary>
    ''' One stream shared by every reader and writer routine. Each open call replaces it, so the
    ''' current stream must be closed before another is opened, or its reference is lost.
    ''' </summary>
    Public FileStream As FileStream
    Public FileInput As BinaryReader
    Public FileOutput As BinaryWriter

    ''' <summary>
    ''' Validates the save and fills every tab from it while its input stream is open. It then loads
    ''' whichever of the separate weapon, engine, bridge and hull-equipment files exist.
    ''' </summary>
    Public Sub OpenFile()
        OpenStreamInput(FileName)
        FileStream.Seek(0, SeekOrigin.Begin)

        ' The first 11 characters must equal the signature; otherwise the stream is closed and
        ' nothing is loaded.
        Dim Signature As String = New String(FileInput.ReadChars(&HB))
        If Signature <> "KINTA : Ver" Then
            MsgBox("存档是空的，或者该文档不在修改范围内。", MsgBoxStyle.Information, "注意")
            bFileState = False
            CloseStreamInput()
            Exit Sub
        Else
            bFileState = True
            If bFileState = True Then
                ' The status bar shows only the last eight characters of the path.
                WscTrainer.StatusBar.Panels(0).Text = "当前存档：" & Right(FileName, &H8)

                '开始检查版本
                CheckEdition()

                '玩家信息
                PlayerInfoLoad()

                '基本船
                PrimaryShipLoad(0)
                PSWeaponLoad(0)
                AssistSetLoad()

                '副船列表
                SecondaryShipLoad()

                ' Both selectors start on the first entry, matching the entry 0 loads above.
                WscTrainer.cmb_PShipID.SelectedIndex = 0
                WscTrainer.cmb_WeaponID.SelectedIndex = 0

                '读取成功，切换使用区域
                WscTrainer.tab_PlayerInfo.Enabled = True
                WscTrainer.tab_PrimaryShip.Enabled = True
                WscTrainer.tab_SecondaryShip.Enabled = True
                WscTrainer.menu_Updata.Enabled = True
                WscTrainer.menu_Unlock.Enabled = True

                WscTrainer.num_AssistSet.Enabled = False
                WscTrainer.num_AssistSetAll.Enabled = False

                '如果是二战或2.5
                If EditionCheck = 2 Then
                    '加载空军
                    AirForceLoad(0)

                    '开放使用
                    WscTrainer.tab_ForceFormation_2.Enabled = True

                    WscTrainer.cmb_AirForceForShip.SelectedIndex = 0

                    ' Editions 2 and 3 use different force tabs, so each branch enables one,
                    ' disables the other and sets the custom aircraft tab.
                    WscTrainer.tab_ForceFormation.Enabled = False
                    WscTrainer.tab_DIYPlane.Enabled = False
                ElseIf EditionCheck = 3 Then
                    ' Edition 3 reads the force list and all 32 custom aircraft slots instead. An
                    ' EditionCheck other than 2 or 3 enables none of these tabs.
                    ForceListLoad()
                    ForceFormationLoad(0)

                    DIYPlaneLoad()

                    '开放使用
                    WscTrainer.tab_ForceFormation_2.Enabled = False
                    WscTrainer.tab_ForceFormation.Enabled = True
                    WscTrainer.tab_DIYPlane.Enabled = True

                    WscTrainer.cmb_ShipForceLoad.SelectedIndex = 0

                    WscTrainer.num_ForceLevel.Enabled = False

                    WscTrainer.GroupBox_DIYPlane.Enabled = False
                End If

                ' The save stream is closed here because the loaders below open their own files
                ' through the same shared FileStream.
                CloseStreamInput()

                '武器列表
                If IO.File.Exists(WeaponFileName) Then
                    Dim WListLoop As Byte
                    ' The five-entry weapon table, the entry count and the record step come from
                    ' edition-specific copies before WeaponListLoad runs. If EditionCheck is
                    ' neither 2 nor 3, they keep whatever they held before.
                    If EditionCheck = 2 Then
                        For WListLoop = 0 To 4
                            WeaponList(WListLoop) = WeaponListV2(WListLoop)
                        Next
                        WeaponListNumber = &H202
                        WeaponListStep = &HCA
                        ' The visible list shows the items of the hidden list for the current
                        ' edition.
                        WscTrainer.lst_WeaponList.DataSource = WscTrainer.lst_WeaponListW2.Items
                    ElseIf EditionCheck = 3 Then
                        For WListLoop = 0 To 4
                            WeaponList(WListLoop) = WeaponListV3(WListLoop)
                        Next
                        WeaponListNumber = &H279
                        WeaponListStep = &HFF
                        WscTrainer.lst_WeaponList.DataSource = WscTrainer.lst_WeaponListW3.Items
                    End If

                    WeaponListLoad(0)
                    WscTrainer.tab_WeaponList.Enabled = True
                    WeaponFileState = True
                Else
                    WscTrainer.tab_WeaponList.Enabled = False
                    WeaponFileState = False
                End If

                '发动机列表
                If IO.File.Exists(EngineFileName) Then
                    WscTrainer.cmb_EngineClass.Items.Clear()

                    ' Class names are listed in file order: eight for edition 2 and thirteen for
                    ' edition 3, matching the class range EngineListLoad accepts.
                    If EditionCheck = 2 Then
                        WscTrainer.cmb_EngineClass.Items.AddRange(New Object() {
                            "战舰锅炉",
                            "空母锅炉",
                            "巡洋锅炉",
                            "驱逐锅炉",
                            "原子炉",
                            "瓦斯涡轮机",
                            "标准涡轮机",
                            "驱逐用涡轮机"
                        })

                        ' Each class block holds 14 entries: &H380 = 14 * &H40 and &H3D4 = 14 *
                        ' &H46. EngineNumber is the total count: &H70 = 8 * 14 and &HB6 = 13 * 14.
                        EngineClassIndex = &H380
                        EngineLevelIndex = &H40
                        EngineNumber = &H70
                    ElseIf EditionCheck = 3 Then
                        WscTrainer.cmb_EngineClass.Items.AddRange(New Object() {
                            "战舰锅炉",
                            "空母锅炉",
                            "巡洋锅炉",
                            "驱逐锅炉",
                            "原子炉",
                            "瓦斯涡轮机",
                            "标准涡轮机",
                            "驱逐用涡轮机",
                            "柴油机",
                            "电动机",
                            "ワルター",
                            "潜水用原子炉",
                            "核融合炉"
                        })

                        EngineClassIndex = &H3D4
                        EngineLevelIndex = &H46
                        EngineNumber = &HB6
                    End If

                    ' Loads the first entry of the first class into the fields before both
                    ' selectors are set to it.
                    EngineListLoad(0, 0)

                    WscTrainer.cmb_EngineClass.SelectedIndex = 0
                    WscTrainer.cmb_EngineLevel.SelectedIndex = 0

                    WscTrainer.tab_EngineList.Enabled = True
                End If

                '舰桥装备列表
                If IO.File.Exists(BBridgeFileName) Then
                    ' Four nation entries and three bridge entries are copied from the edition
                    ' tables. Each bridge class block holds 10 entries: &H2F8 = 10 * &H4C and
                    ' &H348 = 10 * &H54.
                    If EditionCheck = 2 Then
                        For BBLoop As Byte = 0 To &H3
                            BBridgeNation(BBLoop) = BBridgeNationV2(BBLoop)
                        Next
                        For BBLoop As Byte = 0 To &H2
                            BBridge(BBLoop) = BBridgeV2(BBLoop)
                        Next
                        BBridgeClassIndex = &H2F8
                        BBridgeLevelIndex = &H4C
                    ElseIf EditionCheck = 3 Then
                        For BBLoop As Byte = 0 To &H3
                            BBridgeNation(BBLoop) = BBridgeNationV3(BBLoop)
                        Next
                        For BBLoop As Byte = 0 To &H2
                            BBridge(BBLoop) = BBridgeV3(BBLoop)
                        Next
                        BBridgeClassIndex = &H348
                        BBridgeLevelIndex = &H54
                    End If

                    BBridgeListLoad(0, 0)
                    WscTrainer.cmb_SBClass.SelectedIndex = 0
                    WscTrainer.cmb_SBLevel.SelectedIndex = 0
                    WscTrainer.tab_BackBridgeList.Enabled = True
                End If

                '更新船体装备列表
                If IO.File.Exists(ShipBoardFileName) Then
                    WscTrainer.cmb_ShipBoardClass.Items.Clear()
                    ' There are five class labels for edition 2 and eight for edition 3.
                    If EditionCheck = 2 Then
                        WscTrainer.cmb_ShipBoardClass.Items.AddRange(New Object() {
                            "航母类",
                            "战舰类",
                            "航战类",
                            "巡洋类",
                            "驱逐类"
                        })
                        ' Four nation entries and five seek indexes are copied from the edition
                        ' tables before ShipBoardListLoad uses them.
                        For SPnat As Byte = 0 To 3
                            SBoardNation(SPnat) = SBoardNationV2(SPnat)
                        Next
                        For SPsek As Byte = 0 To 4
                            SBSeekIndex(SPsek) = SBSeekIndexV2(SPsek)
                        Next
                        ' Each class block is 32 entries long: &HE80 = 32 * &H74 and &HFC0 = 32 *
                        ' &H7E.
                        SBClassIndex = &HE80
                        SBLevelIndex = &H74
                        ShipBoardNumber = &H280
                    ElseIf EditionCheck = 3 Then
                        WscTrainer.cmb_ShipBoardClass.Items.AddRange(New Object() {
                            "航母类",
                            "战舰类",
                            "航战类",
                            "巡洋类",
                            "驱逐类",
                            "潜艇类",
                            "潜母类",
                            "超兵类"
                        })
                        For SPnat As Byte = 0 To 3
                            SBoardNation(SPnat) = SBoardNationV3(SPnat)
                        Next
                        For SPsek As Byte = 0 To 4
                            SBSeekIndex(SPsek) = SBSeekIndexV3(SPsek)
                        Next
                        SBClassIndex = &HFC0
                        SBLevelIndex = &H7E
                        ShipBoardNumber = &H400
                    End If
                    ShipBoardListLoad(0, 0)
                    WscTrainer.cmb_ShipBoardClass.SelectedIndex = 0
                    WscTrainer.cmb_ShipBoardLevel.SelectedIndex = 0
                    WscTrainer.tab_ShipBoardList.Enabled = True
                End If
            End If
            ' Closes the shared reader and stream once more; closing an already closed stream has
            ' no further effect.
            CloseStreamInput()
        End If
    End Sub

    ''' <summary>
    ''' Opens an existing file for both reading and writing, with sharing allowed, and wraps it in a
    ''' reader. A missing file raises an exception.
    ''' </summary>
    Public Sub OpenStreamInput(ByVal sFileName As String)
        FileStream = New FileStream(sFileName, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        FileInput = New BinaryReader(FileStream)
    End Sub

    ''' <summary>
    ''' Closing the reader also closes its stream, so the second close has no further effect.
    ''' </summary>
    Public Sub CloseStreamInput()
        FileInput.Close()
        FileStream.Close()
    End Sub

    ''' <summary>
    ''' Opens the file the same way as OpenStreamInput but wraps it in a writer. Callers seek
    ''' through FileStream before each write.
    ''' </summary>
    Public Sub OpenStreamOutput(ByVal sFileName As String)
        FileStream = New FileStream(sFileName, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
        FileOutput = New BinaryWriter(FileStream)
    End Sub

    ''' <summary>
    ''' Must follow every OpenStreamOutput, because closing the writer flushes it; without that,
    ''' buffered values may not reach the file.
    ''' </summary>
    Public Sub CloseStreamOutput()
        FileOutput.Close()
        FileStream.Close()
    End Sub

    Public Sub CloseStream()
        FileStream.Close()
    End Sub
End Module
