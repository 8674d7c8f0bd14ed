Imports System.IO

Module mod_AirForceForIIEX
    ''' <summary>
    ''' Edition 2 keeps 16 slots of 4 bytes per ship from 26624 + 64 * ship: UInt16 plane (an index
    ''' into lst_AirForce, 65535 for an empty slot) and UInt16 count. AirForceLoad keeps the ship's
    ''' offset and its slot planes for AirForceSave.
    ''' </summary>
    Private AirForceSeek As Integer
    Private AirForcePlanes(15) As Integer

    ''' <summary>
    ''' Lists the filled slots of ship nShip through the open save stream: plane names in
    ''' lst_AirForceLoaded and their counts, row for row, in lst_AirForceNumber.
    ''' </summary>
    Public Sub AirForceLoad(ByVal nShip As Integer)
        Dim nCount As Integer
        AirForceSeek = 26624 + 64 * nShip
        WscTrainer.lst_AirForceLoaded.Items.Clear()
        WscTrainer.lst_AirForceNumber.Items.Clear()
        FileStream.Seek(AirForceSeek, SeekOrigin.Begin)
        For i As Integer = 0 To 15
            AirForcePlanes(i) = FileInput.ReadUInt16
            nCount = FileInput.ReadUInt16
            If AirForcePlanes(i) <> 65535 Then
                WscTrainer.lst_AirForceLoaded.Items.Add(WscTrainer.lst_AirForce.Items(AirForcePlanes(i)))
                WscTrainer.lst_AirForceNumber.Items.Add(nCount)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts plane nPlane with nCount into the slot of the ship last loaded that holds that plane,
    ''' else into its first empty slot; with neither, nothing is written.
    ''' </summary>
    Public Sub AirForceSave(ByVal nPlane As Integer, ByVal nCount As Integer)
        Dim nSlot As Integer = Array.IndexOf(AirForcePlanes, nPlane)
        If nSlot < 0 Then nSlot = Array.IndexOf(AirForcePlanes, 65535)
        If nSlot < 0 Then Exit Sub
        OpenStreamOutput(FileName)
        FileStream.Seek(AirForceSeek + 4 * nSlot, SeekOrigin.Begin)
        FileOutput.Write(Convert.ToUInt16(nPlane))
        FileOutput.Write(Convert.ToUInt16(nCount))
        CloseStreamOutput()
    End Sub
End Module
