Module mod_SecondaryShip

    ''' <summary>
    ''' Both values stay 0 until chk_SecondaryShip sets them, so SecondaryShipLoad or
    ''' SecondaryShipSave run before it would seek to offset 0 and accept only stored value 0.
    ''' </summary>
    Dim SecondaryShipNumber As Byte, SecondaryShipSeek As Integer

    ''' <summary>
    ''' Edition 2 or 3 sets the highest accepted stored index, the file offset of the 255-slot table
    ''' and the name list bound to lst_List. Any other edition leaves the previous settings in
    ''' place.
    ''' </summary>
    Public Sub chk_SecondaryShip()
        If EditionCheck = 2 Then
            SecondaryShipNumber = 165
            SecondaryShipSeek = 521094
            WscTrainer.lst_List.DataSource = WscTrainer.lst_ListW2.Items
        ElseIf EditionCheck = 3 Then
            SecondaryShipNumber = 186
            SecondaryShipSeek = 701777
            WscTrainer.lst_List.DataSource = WscTrainer.lst_ListW3.Items
        End If
    End Sub

    ''' <summary>
    ''' Reads through FileStream and FileInput, which this sub neither opens nor closes, so the
    ''' caller must have the file open for reading.
    ''' </summary>
    Public Sub SecondaryShipLoad()

        Dim intCount As Integer

        WscTrainer.lst_User.Items.Clear()

        FileStream.Seek(SecondaryShipSeek, IO.SeekOrigin.Begin)
        ' The table always has 255 UInt16 slots. A value above SecondaryShipNumber, such as the
        ' 65535 filler written by SecondaryShipSave, is skipped.
        For intCount = 0 To 254
            Dim ShipIndex As Integer = FileInput.ReadUInt16
            If ShipIndex <= SecondaryShipNumber Then
                ' The stored number is a position in lst_List. Selecting it there turns the number
                ' into the display item that is copied into lst_User.
                WscTrainer.lst_List.SelectedIndex = ShipIndex
                WscTrainer.lst_User.Items.Insert(intCount, WscTrainer.lst_List.SelectedItem)
            End If
        Next intCount

    End Sub

    Public Sub SecondaryShipSave()

        Dim SecondaryShipCount, i As Integer

        OpenStreamOutput(FileName)

        SecondaryShipCount = WscTrainer.lst_User.Items.Count
        FileStream.Seek(SecondaryShipSeek, IO.SeekOrigin.Begin)
        If SecondaryShipCount > 0 Then
            ' Each entry in lst_User is mapped back to its position in lst_List by selecting it,
            ' and that position is written as a UInt16 slot.
            For i = 0 To SecondaryShipCount - 1
                WscTrainer.lst_List.SelectedItem = WscTrainer.lst_User.Items.Item(i)
                FileOutput.Write(Convert.ToUInt16(WscTrainer.lst_List.SelectedIndex))
            Next i
            ' Pads the table to 255 slots with 65535. With 10 entries, slots 0–9 hold indexes and
            ' i runs 0 to 244, so 245 filler values follow.
            For i = 0 To 254 - SecondaryShipCount
                FileOutput.Write(Convert.ToUInt16(65535))
            Next i
        Else
            ' An empty lst_User still rewrites all 255 slots, so every earlier entry is cleared.
            For i = 0 To 254
                FileOutput.Write(Convert.ToUInt16(65535))
            Next i
        End If

        CloseStreamOutput()

    End Sub

End Module
