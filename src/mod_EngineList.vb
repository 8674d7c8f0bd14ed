Option Explicit On

Module mod_EngineList
    Public EngineFileName As String

    ''' <summary>
    ''' Byte sizes of one class block and of one entry, both set per edition by OpenFile. A class
    ''' block is always 14 entries long, for example &amp;H380 = 14 * &amp;H40.
    ''' </summary>
    Public EngineClassIndex As Short
    Public EngineLevelIndex As Short
    Public EngineNumber As Short

    ''' <summary>
    ''' Offset of the entry last loaded. EngineListSave writes there, so the entry must be loaded
    ''' first.
    ''' </summary>
    Private EngineSeek As Integer

    ''' <summary>
    ''' The offset is class * EngineClassIndex + level * EngineLevelIndex; for edition 2, class 1
    ''' and level 2 give 896 + 128 = 1024. A class outside 0–12 keeps the previous EngineSeek, and a
    ''' level outside 0–13 adds nothing.
    ''' </summary>
    Public Sub EngineListLoad(ByVal nClassIndex As Integer, ByVal nLevelIndex As Integer)
        Select Case nClassIndex
            Case 0 To 12
                EngineSeek = EngineClassIndex * nClassIndex
        End Select

        Select Case nLevelIndex
            Case 0 To 13
                EngineSeek += EngineLevelIndex * nLevelIndex
        End Select

        OpenStreamInput(EngineFileName)

        ' Price is a UInt32 at +36, followed by weight, power and turn as UInt16 at +40, +42 and
        ' +44. Five technic values then run from +48 to +57.
        FileStream.Seek(EngineSeek + 36, IO.SeekOrigin.Begin)
        WscTrainer.num_EPrice.Value = FileInput.ReadUInt32
        WscTrainer.num_EWeight.Value = FileInput.ReadUInt16
        WscTrainer.num_EPower.Value = FileInput.ReadUInt16
        WscTrainer.num_ETurn.Value = FileInput.ReadUInt16

        FileStream.Seek(EngineSeek + 48, IO.SeekOrigin.Begin)
        WscTrainer.num_ETechnic1.Value = FileInput.ReadUInt16
        WscTrainer.num_ETechnic2.Value = FileInput.ReadUInt16
        WscTrainer.num_ETechnic3.Value = FileInput.ReadUInt16
        WscTrainer.num_ETechnic4.Value = FileInput.ReadUInt16
        WscTrainer.num_ETechnic5.Value = FileInput.ReadUInt16

        CloseStreamInput()
    End Sub

    ''' <summary>
    ''' Uses EngineSeek as the last EngineListLoad left it and writes the same fields in the same
    ''' layout.
    ''' </summary>
    Public Sub EngineListSave()
        OpenStreamOutput(EngineFileName)

        FileStream.Seek(EngineSeek + 36, IO.SeekOrigin.Begin)
        FileOutput.Write(CUInt(WscTrainer.num_EPrice.Value))
        FileOutput.Write(CUShort(WscTrainer.num_EWeight.Value))
        FileOutput.Write(CUShort(WscTrainer.num_EPower.Value))
        FileOutput.Write(CUShort(WscTrainer.num_ETurn.Value))

        FileStream.Seek(EngineSeek + 48, IO.SeekOrigin.Begin)
        FileOutput.Write(CUShort(WscTrainer.num_ETechnic1.Value))
        FileOutput.Write(CUShort(WscTrainer.num_ETechnic2.Value))
        FileOutput.Write(CUShort(WscTrainer.num_ETechnic3.Value))
        FileOutput.Write(CUShort(WscTrainer.num_ETechnic4.Value))
        FileOutput.Write(CUShort(WscTrainer.num_ETechnic5.Value))

        CloseStreamOutput()
    End Sub

    ''' <summary>
    ''' Writes a zero byte at +&amp;H2F in each of the EngineNumber entries, stepping by
    ''' EngineLevelIndex. It leaves EngineSeek past that run, so EngineListSave needs a fresh
    ''' EngineListLoad afterwards.
    ''' </summary>
    Public Sub AllEngineSave()
        EngineSeek = 0
        OpenStreamOutput(EngineFileName)
        For nLoop As Integer = 0 To EngineNumber - 1
            FileStream.Seek(EngineSeek + &H2F, IO.SeekOrigin.Begin)
            FileOutput.Write(CByte(0))
            EngineSeek += EngineLevelIndex
        Next
        CloseStreamOutput()
    End Sub
End Module
