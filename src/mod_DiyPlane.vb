Option Explicit On
Option Strict On

Module mod_DiyPlane
    ''' <summary>
    ''' Holds one custom aircraft slot as the editor shows it. The name and class are display text,
    ''' and the other fields are numbers read from fixed offsets inside the slot's record.
    ''' </summary>
    Public Structure DiyPlane
        Dim asPlaneNames As String
        Dim asPlaneClass As String
        Dim nPrice As Integer
        Dim nVoyage As Integer
        Dim nEndure As Integer
        Dim nManeuver As Integer
        Dim nWeight As Integer
        Dim nSpeed As Integer
        Dim nWaterUP As Integer
        Dim nWaterDown As Integer
        Dim nFixWeapon As Integer
        Dim nLoadWeapon As Integer
        Dim nAssist1 As Integer
        Dim nAssist2 As Integer
        Dim nAssist3 As Integer
        Dim nRecovery As Integer
        Dim nEngine As Integer
    End Structure

    ''' <summary>
    ''' Indexed 0 to 31, one element per slot, matching the 32 records DIYPlaneLoad reads.
    ''' </summary>
    Public DiyPlaneData(31) As DiyPlane

    Public DiyPlaneSelected As Byte
    Public DiyPlaneState As Boolean
    Public DiyPlaneName As String

    ''' <summary>
    ''' Byte offset of the current record. DIYPlaneLoad advances it by the record size and
    ''' DIYPlaneSave recomputes it from the slot number, so after either call it points at the last
    ''' record touched.
    ''' </summary>
    Private DIYPlaneSeek As Integer
    Private DIYPlaneItem As ListViewItem
    ''' <summary>
    ''' Reads through the shared FileInput without opening a stream, so the save must already be
    ''' open for input, as OpenFile arranges before calling it.
    ''' </summary>
    Public Sub DIYPlaneLoad()
        DIYPlaneSeek = &HAE633
        WscTrainer.vlst_DIYPlane.Items.Clear()
        Dim sPlaneName As String
        ' There are 32 records of &H84 (132) bytes each, the first at &HAE633, so slot 3 starts at
        ' &HAE633 + 3 * 132.
        For i As Short = 0 To &H1F
            FileStream.Seek(DIYPlaneSeek + &H6, IO.SeekOrigin.Begin)
            ' The name is 15 characters starting 6 bytes into the record.
            sPlaneName = New String(FileInput.ReadChars(&HF))
            ' A name that does not sort above "0" marks an unused slot, which gets the placeholder
            ' name here and an empty class below.
            If sPlaneName > "0" Then
                DiyPlaneData(i).asPlaneNames = sPlaneName
            Else
                DiyPlaneData(i).asPlaneNames = "无"
            End If

            FileStream.Seek(DIYPlaneSeek, IO.SeekOrigin.Begin)
            Dim PlaneClass As Byte = FileInput.ReadByte
            If sPlaneName > "0" Then
                ' Only these six codes have labels; any other code gives an empty class.
                Select Case PlaneClass
                    Case 0
                        DiyPlaneData(i).asPlaneClass = "战斗机"
                    Case 1
                        DiyPlaneData(i).asPlaneClass = "攻击机"
                    Case 2
                        DiyPlaneData(i).asPlaneClass = "轰炸机"
                    Case 3
                        DiyPlaneData(i).asPlaneClass = "侦察机"
                    Case &H10
                        DiyPlaneData(i).asPlaneClass = "水上侦察机"
                    Case &H11
                        DiyPlaneData(i).asPlaneClass = "大型轰炸机"
                    Case Else
                        DiyPlaneData(i).asPlaneClass = ""
                End Select
            Else
                DiyPlaneData(i).asPlaneClass = ""
            End If

            FileStream.Seek(DIYPlaneSeek + &H4C, IO.SeekOrigin.Begin)
            ' Price is four bytes at +&H4C, followed directly by the two-byte voyage value at
            ' +&H50.
            DiyPlaneData(i).nPrice = CInt(FileInput.ReadUInt32)
            DiyPlaneData(i).nVoyage = FileInput.ReadUInt16

            FileStream.Seek(DIYPlaneSeek + &H54, IO.SeekOrigin.Begin)
            DiyPlaneData(i).nEndure = FileInput.ReadUInt16
            DiyPlaneData(i).nManeuver = FileInput.ReadUInt16
            DiyPlaneData(i).nWeight = FileInput.ReadUInt16

            FileStream.Seek(DIYPlaneSeek + &H5E, IO.SeekOrigin.Begin)
            DiyPlaneData(i).nSpeed = FileInput.ReadUInt16

            FileStream.Seek(DIYPlaneSeek + &H62, IO.SeekOrigin.Begin)
            ' The two water values are read as signed, unlike the fields above, and DIYPlaneSave
            ' writes them back as signed too.
            DiyPlaneData(i).nWaterUP = FileInput.ReadInt16
            DiyPlaneData(i).nWaterDown = FileInput.ReadInt16

            FileStream.Seek(DIYPlaneSeek + &H74, IO.SeekOrigin.Begin)
            ' Seven consecutive Int16 equipment values run from +&H74 to +&H81, and DIYPlaneSave
            ' writes the same seven in the same order.
            DiyPlaneData(i).nFixWeapon = FileInput.ReadInt16
            DiyPlaneData(i).nLoadWeapon = FileInput.ReadInt16
            DiyPlaneData(i).nAssist1 = FileInput.ReadInt16
            DiyPlaneData(i).nAssist2 = FileInput.ReadInt16
            DiyPlaneData(i).nAssist3 = FileInput.ReadInt16
            DiyPlaneData(i).nRecovery = FileInput.ReadInt16
            DiyPlaneData(i).nEngine = FileInput.ReadInt16

            DIYPlaneSeek = DIYPlaneSeek + &H84
        Next
        ' The list is filled only after all records are read, one row per slot with its number,
        ' name and class.
        For i As Short = 0 To &H1F
            DIYPlaneItem = New ListViewItem(CStr(i))
            DIYPlaneItem.SubItems.Add(DiyPlaneData(i).asPlaneNames)
            DIYPlaneItem.SubItems.Add(DiyPlaneData(i).asPlaneClass)
            WscTrainer.vlst_DIYPlane.Items.AddRange(New ListViewItem() {DIYPlaneItem})
        Next
    End Sub

    ''' <summary>
    ''' Writes back only the numeric fields, never the name or class. DiyPlaneData and the list view
    ''' are not updated, so they show the old values until the next load.
    ''' </summary>
    Public Sub DIYPlaneSave(ByVal dpID As Byte)
        Const dpChangeStep As Short = &H84

        ' 714291 equals &HAE633, the base DIYPlaneLoad uses, so slot 2 starts at 714291 + 2 * 132
        ' = 714555.
        DIYPlaneSeek = 714291 + dpChangeStep * dpID

        OpenStreamOutput(FileName)

        ' The decimal offsets 76, 84, 94, 98 and 116 are the same as &H4C, &H54, &H5E, &H62 and
        ' &H74 in DIYPlaneLoad.
        FileStream.Seek(DIYPlaneSeek + 76, IO.SeekOrigin.Begin)
        FileOutput.Write(CUInt(WscTrainer.num_DPPrice.Value))
        FileOutput.Write(CUShort(WscTrainer.num_DPVoyage.Value))

        FileStream.Seek(DIYPlaneSeek + 84, IO.SeekOrigin.Begin)
        FileOutput.Write(CUShort(WscTrainer.num_DPEndure.Value))
        FileOutput.Write(CUShort(WscTrainer.num_DPManeuver.Value))
        FileOutput.Write(CUShort(WscTrainer.num_DPWeight.Value))

        FileStream.Seek(DIYPlaneSeek + 94, IO.SeekOrigin.Begin)
        FileOutput.Write(CUShort(WscTrainer.num_DPSpeed.Value))

        FileStream.Seek(DIYPlaneSeek + 98, IO.SeekOrigin.Begin)
        FileOutput.Write(CShort(WscTrainer.num_DPWaterUP.Value))
        FileOutput.Write(CShort(WscTrainer.num_DPWaterDown.Value))

        FileStream.Seek(DIYPlaneSeek + 116, IO.SeekOrigin.Begin)
        ' Each combo box's SelectedIndex is stored as the value, so the order of items in each box
        ' is what maps a choice to the stored number.
        FileOutput.Write(CShort(WscTrainer.cmb_DPFixWeapon.SelectedIndex))
        FileOutput.Write(CShort(WscTrainer.cmb_DPLoadWeapon.SelectedIndex))
        FileOutput.Write(CShort(WscTrainer.cmb_DPAssist1.SelectedIndex))
        FileOutput.Write(CShort(WscTrainer.cmb_DPAssist2.SelectedIndex))
        FileOutput.Write(CShort(WscTrainer.cmb_DPAssist3.SelectedIndex))
        FileOutput.Write(CShort(WscTrainer.cmb_DPRecovery.SelectedIndex))
        FileOutput.Write(CShort(WscTrainer.cmb_DPEngine.SelectedIndex))

        CloseStreamOutput()
    End Sub

End Module
