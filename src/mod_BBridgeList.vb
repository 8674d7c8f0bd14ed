Imports System.IO

Module mod_BBridgeList
    Public BBridgeFileName As String
    ''' <summary>
    ''' Start of each nation's block, in the order J, A, E, G. OpenFile copies the V2 or V3 values.
    ''' </summary>
    Public BBridgeNation(3) As Integer
    Public BBridgeNationV2() As Integer = {0, 2280, 4560, 6840}
    Public BBridgeNationV3() As Integer = {0, 2520, 5040, 7560}
    ''' <summary>
    ''' Field offsets inside one entry: 0 price then weight, 1 command, surface and underwater, 2
    ''' five technic values.
    ''' </summary>
    Public BBridge(2) As Integer
    Public BBridgeV2() As Integer = {36, 44, 52}
    Public BBridgeV3() As Integer = {36, 44, 56}
    ''' <summary>
    ''' Byte steps between classes and between levels, set per edition by OpenFile.
    ''' </summary>
    Public BBridgeClassIndex, BBridgeLevelIndex As Short

    ''' <summary>
    ''' Offset of the class and level last loaded inside each nation's block. BBridgeListSave
    ''' writes there.
    ''' </summary>
    Private BBridgeSeek As Integer

    ''' <summary>
    ''' The ten values of one nation's column in file order: price, weight, command, surface,
    ''' underwater, five technic values.
    ''' </summary>
    Private Function BBridgeFields(ByVal nNation As Integer) As NumericUpDown()
        With WscTrainer
            Select Case nNation
                Case 0
                    Return New NumericUpDown() {.num_DJ1, .num_DJ2, .num_DJ3, .num_DJ4, .num_DJ5, .num_DJ6, .num_DJ7, .num_DJ8, .num_DJ9, .num_DJ10}
                Case 1
                    Return New NumericUpDown() {.num_DA1, .num_DA2, .num_DA3, .num_DA4, .num_DA5, .num_DA6, .num_DA7, .num_DA8, .num_DA9, .num_DA10}
                Case 2
                    Return New NumericUpDown() {.num_DE1, .num_DE2, .num_DE3, .num_DE4, .num_DE5, .num_DE6, .num_DE7, .num_DE8, .num_DE9, .num_DE10}
                Case Else
                    Return New NumericUpDown() {.num_DG1, .num_DG2, .num_DG3, .num_DG4, .num_DG5, .num_DG6, .num_DG7, .num_DG8, .num_DG9, .num_DG10}
            End Select
        End With
    End Function

    ''' <summary>
    ''' Opens the bridge file, shows class nClass, level nLevel of all four nations and closes the
    ''' file again.
    ''' </summary>
    Public Sub BBridgeListLoad(ByVal nClass As Integer, ByVal nLevel As Integer)
        BBridgeSeek = BBridgeClassIndex * nClass + BBridgeLevelIndex * nLevel
        OpenStreamInput(BBridgeFileName)
        For nNation As Integer = 0 To 3
            Dim nFields() As NumericUpDown = BBridgeFields(nNation)
            FileStream.Seek(BBridgeNation(nNation) + BBridgeSeek + BBridge(0), SeekOrigin.Begin)
            nFields(0).Value = FileInput.ReadUInt32
            nFields(1).Value = FileInput.ReadUInt16
            FileStream.Seek(BBridgeNation(nNation) + BBridgeSeek + BBridge(1), SeekOrigin.Begin)
            For i As Integer = 2 To 4
                nFields(i).Value = FileInput.ReadUInt16
            Next
            FileStream.Seek(BBridgeNation(nNation) + BBridgeSeek + BBridge(2), SeekOrigin.Begin)
            For i As Integer = 5 To 9
                nFields(i).Value = FileInput.ReadUInt16
            Next
        Next
        CloseStreamInput()
    End Sub

    ''' <summary>
    ''' Writes the four nations' values of the class and level last loaded, in the same layout.
    ''' </summary>
    Public Sub BBridgeListSave()
        OpenStreamOutput(BBridgeFileName)
        For nNation As Integer = 0 To 3
            Dim nFields() As NumericUpDown = BBridgeFields(nNation)
            FileStream.Seek(BBridgeNation(nNation) + BBridgeSeek + BBridge(0), SeekOrigin.Begin)
            FileOutput.Write(Convert.ToUInt32(nFields(0).Value))
            FileOutput.Write(Convert.ToUInt16(nFields(1).Value))
            FileStream.Seek(BBridgeNation(nNation) + BBridgeSeek + BBridge(1), SeekOrigin.Begin)
            For i As Integer = 2 To 4
                FileOutput.Write(Convert.ToUInt16(nFields(i).Value))
            Next
            FileStream.Seek(BBridgeNation(nNation) + BBridgeSeek + BBridge(2), SeekOrigin.Begin)
            For i As Integer = 5 To 9
                FileOutput.Write(Convert.ToUInt16(nFields(i).Value))
            Next
        Next
        CloseStreamOutput()
    End Sub
End Module
