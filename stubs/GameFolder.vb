' Stand-in for the game, the host of the editor in src, which is not here. It writes a sample
' game folder per edition (the save SAVEDATA.mi and the four data files under Date) in the
' layouts of the modules in src and of design.md, so that every tab of the editor has data.
' Values differ from field to field and entry to entry and stay inside the ranges of the
' controls that show them.
Imports System.IO

Public Module GameFolder
    ''' <summary>
    ''' Length of each ship class's level list, in the order of mod_Others.cmb_ShipLevelRead.
    ''' </summary>
    Private ReadOnly ShipLevelCount() As Integer = {12, 13, 4, 14, 12, 7, 3, 4}
    ''' <summary>
    ''' Edition 3: the squadrons that exist (out of 66), and the custom-plane slots that hold a
    ''' plane (out of 32) with their class codes.
    ''' </summary>
    Private ReadOnly SampleSquadrons() As Integer = {0, 1, 2, 5, 9, 17, 33, 65}
    Private ReadOnly SamplePlaneSlots() As Integer = {0, 1, 2, 4, 7, 12}
    Private ReadOnly SamplePlaneClasses() As Integer = {0, 1, 2, 3, &H10, &H11}

    Private Sub PutByte(ByVal b() As Byte, ByVal nOffset As Integer, ByVal nValue As Integer)
        b(nOffset) = CByte(nValue)
    End Sub

    Private Sub PutU16(ByVal b() As Byte, ByVal nOffset As Integer, ByVal nValue As Integer)
        BitConverter.GetBytes(CUShort(nValue)).CopyTo(b, nOffset)
    End Sub

    Private Sub PutU32(ByVal b() As Byte, ByVal nOffset As Integer, ByVal nValue As Long)
        BitConverter.GetBytes(CUInt(nValue)).CopyTo(b, nOffset)
    End Sub

    Private Sub PutText(ByVal b() As Byte, ByVal nOffset As Integer, ByVal sText As String)
        Text.Encoding.ASCII.GetBytes(sText).CopyTo(b, nOffset)
    End Sub

    ''' <summary>
    ''' Writes the folder for edition 2 or 3 and returns the full path of its save.
    ''' </summary>
    Public Function WriteSample(ByVal sFolder As String, ByVal nEdition As Integer) As String
        If nEdition <> 2 AndAlso nEdition <> 3 Then Throw New ArgumentOutOfRangeException("nEdition")
        Dim sDate As String = Path.Combine(sFolder, "Date")
        Dim sHlg As String = Path.Combine(sDate, "hlg6data")
        Directory.CreateDirectory(sHlg)
        Dim sSave As String = Path.Combine(sFolder, "SAVEDATA.mi")
        File.WriteAllBytes(sSave, MakeSave(nEdition))
        File.WriteAllBytes(Path.Combine(sDate, "Weapon.znd"), MakeWeapons(nEdition))
        File.WriteAllBytes(Path.Combine(sHlg, "HlgEnginePara.znd"), MakeEngines(nEdition))
        File.WriteAllBytes(Path.Combine(sHlg, "HlgBackPara.znd"), MakeBackBridges(nEdition))
        File.WriteAllBytes(Path.Combine(sHlg, "HlgShipPara.znd"), MakeShipBoards(nEdition))
        Return Path.GetFullPath(sSave)
    End Function

    Private Function MakeSave(ByVal ed As Integer) As Byte()
        Dim ed2 As Boolean = (ed = 2)
        Dim b(If(ed2, &H80000, &HB0000) - 1) As Byte

        ' Player info (mod_PlayerInfo).
        PutText(b, 0, "KINTA : Ver" & If(ed2, "2.50", "3.00"))
        PutText(b, 16, "PLAYER-EDITION-" & ed)
        PutU16(b, 80, If(ed2, 4, 8))
        PutU16(b, 82, If(ed2, 1, 2))
        PutU32(b, 86, If(ed2, 123456, 234567))
        PutU32(b, 94, If(ed2, 5000000, 6000000))
        PutU16(b, 110, If(ed2, 3, 7))
        Dim nStage As Integer = If(ed2, 12, 57)
        PutU16(b, 116, nStage)
        For i As Integer = 0 To nStage - 1
            PutByte(b, If(ed2, 152, 146) + i, 1)
        Next
        For i As Integer = 0 To 4
            PutU16(b, If(ed2, 17382, 1142) + 2 * i, 10 * ed + 1 + i)
        Next
        For i As Integer = 0 To If(ed2, 8, 10)
            PutU32(b, If(ed2, 521058, 701733) + 4 * i, 111111 * (i + 1) + ed)
        Next
        PutU32(b, If(ed2, 521606, 702289), If(ed2, 4321, 8765))
        PutU32(b, If(ed2, 521614, 702297), If(ed2, 250, 380))
        If Not ed2 Then PutByte(b, 709495, 2)

        ' Secondary ships (mod_SecondaryShip): a few ids, then 65535 in the other slots.
        Dim nShipIds() As Integer = If(ed2, New Integer() {0, 5, 42, 100, 165}, New Integer() {0, 7, 99, 150, 186})
        For i As Integer = 0 To 254
            PutU16(b, If(ed2, 521094, 701777) + 2 * i, If(i < nShipIds.Length, nShipIds(i), 65535))
        Next

        ' Primary ships: 12 records of 512 bytes, 20 weapon slots of 8 bytes from +64.
        For s As Integer = 0 To 11
            Dim r As Integer = If(ed2, 18432, 2048) + 512 * s
            Dim nClass As Integer = s Mod 8
            PutU16(b, r, s Mod 4)
            PutU16(b, r + 2, nClass)
            PutU16(b, r + 4, (5 * s + ed) Mod ShipLevelCount(nClass))
            PutU16(b, r + 6, 7 * s + ed)
            PutU32(b, r + 8, 10000 + 1000 * s + ed)
            PutU32(b, r + 12, 20000 + 500 * s + ed)
            PutU32(b, r + 16, 30000 + 500 * s + ed)
            For f As Integer = 0 To 10
                PutU16(b, r + 20 + 2 * f, 100 * (f + 1) + 10 * s + ed)
            Next
            For w As Integer = 0 To 19
                Dim o As Integer = r + 64 + 8 * w
                PutU16(b, o, 2 * (20 * s + w) + ed - 1)
                PutU16(b, o + 2, 100 + 20 * s + w)
                PutU16(b, o + 4, 1 + (s + w) Mod 8)
            Next
        Next

        ' Auxiliary devices: flags 1 and 3 set, every third device counted.
        Dim nAssist As Integer = If(ed2, 24576, 8192)
        PutByte(b, nAssist, 1)
        PutByte(b, nAssist + 2, 1)
        For i As Integer = 0 To 23 Step 3
            PutU16(b, nAssist + 4 + 2 * i, 10 * ed + i)
        Next

        If ed2 Then
            ' Air forces: ship s has (s Mod 4) + 1 filled slots, the rest plane 65535.
            For s As Integer = 0 To 11
                For k As Integer = 0 To 15
                    Dim o As Integer = 26624 + 64 * s + 4 * k
                    If k <= s Mod 4 Then
                        PutU16(b, o, (3 * s + 5 * k) Mod 32)
                        PutU16(b, o + 2, 1 + 10 * s + k)
                    Else
                        PutU16(b, o, 65535)
                    End If
                Next
            Next
        Else
            ' Squadrons (mod_ForceList): name, flag and level.
            For Each q As Integer In SampleSquadrons
                Dim r As Integer = 709875 + 46 * q
                PutText(b, r, String.Format("Air Squadron {0:D2}", q))
                PutByte(b, r + 32, 1)
                PutByte(b, r + 33, q + 1)
            Next
            ' Formations: ship s holds (s Mod 3) + 1 squadrons in its first slots, the rest 65535.
            For s As Integer = 0 To 11
                For k As Integer = 0 To 31
                    PutU16(b, 348 + 66 * s + 2 * k, If(k <= s Mod 3, SampleSquadrons((s + k) Mod 8), 65535))
                Next
            Next
            ' Custom planes (mod_DiyPlane): a few named slots, the rest left zero.
            For i As Integer = 0 To SamplePlaneSlots.Length - 1
                Dim p As Integer = SamplePlaneSlots(i)
                Dim r As Integer = &HAE633 + &H84 * p
                PutByte(b, r, SamplePlaneClasses(i))
                PutText(b, r + 6, String.Format("Custom Plane {0:D2}", p))
                PutU32(b, r + &H4C, 50000 + 1000 * p)
                PutU16(b, r + &H50, 1000 + p)
                PutU16(b, r + &H54, 200 + p)
                PutU16(b, r + &H56, 300 + p)
                PutU16(b, r + &H58, 400 + p)
                PutU16(b, r + &H5E, 500 + p)
                PutU16(b, r + &H62, 10 + p)
                PutU16(b, r + &H64, 20 + p)
                PutU16(b, r + &H74, 1 + p Mod 21)
                PutU16(b, r + &H76, 1 + (3 * p) Mod 45)
                PutU16(b, r + &H78, 1 + p Mod 30)
                PutU16(b, r + &H7A, 1 + (p + 5) Mod 30)
                PutU16(b, r + &H7C, 1 + (p + 9) Mod 30)
                PutU16(b, r + &H7E, 1 + (p + 3) Mod 16)
                PutU16(b, r + &H80, 1 + (p + 4) Mod 16)
            Next
        End If
        Return b
    End Function

    ''' <summary>
    ''' Weapon.znd: entries 0 .. WeaponListNumber, fields at WeaponListV2/V3 (design.md).
    ''' </summary>
    Private Function MakeWeapons(ByVal ed As Integer) As Byte()
        Dim ed2 As Boolean = (ed = 2)
        Dim nLast As Integer = If(ed2, &H202, &H279)
        Dim nStep As Integer = If(ed2, &HCA, &HFF)
        Dim nField() As Integer = If(ed2, New Integer() {36, 42, 53, 54, 64}, New Integer() {36, 44, 57, 58, 70})
        Dim b((nLast + 1) * nStep - 1) As Byte
        For e As Integer = 0 To nLast
            Dim r As Integer = e * nStep
            PutU32(b, r + nField(0), 1000 + 10 * e)
            PutU16(b, r + nField(0) + 4, 100 + e)
            For f As Integer = 0 To 4
                PutU16(b, r + nField(1) + 2 * f, 1000 * (f + 1) + e)
                PutU16(b, r + nField(3) + 2 * f, e Mod 50 + 10 * f)
            Next
            PutByte(b, r + nField(2), 1)
            PutByte(b, r + nField(4), 1 + e Mod 15)
        Next
        Return b
    End Function

    ''' <summary>
    ''' HlgEnginePara.znd: EngineNumber entries of EngineLevelIndex bytes (mod_EngineList).
    ''' </summary>
    Private Function MakeEngines(ByVal ed As Integer) As Byte()
        Dim nCount As Integer = If(ed = 2, &H70, &HB6)
        Dim nSize As Integer = If(ed = 2, &H40, &H46)
        Dim b(nCount * nSize - 1) As Byte
        For e As Integer = 0 To nCount - 1
            Dim r As Integer = e * nSize
            PutU32(b, r + 36, 2000 + 25 * e)
            PutU16(b, r + 40, 100 + e)
            PutU16(b, r + 42, 200 + e)
            PutU16(b, r + 44, 300 + e)
            PutByte(b, r + &H2F, 1)
            For f As Integer = 0 To 4
                PutU16(b, r + 48 + 2 * f, e Mod 40 + 5 * f)
            Next
        Next
        Return b
    End Function

    ''' <summary>
    ''' HlgBackPara.znd: 4 nations x 3 classes x 10 levels (design.md, mod_BBridgeList).
    ''' Command, surface and underwater stay below 256, the Maximum of num_D?3..5.
    ''' </summary>
    Private Function MakeBackBridges(ByVal ed As Integer) As Byte()
        Dim ed2 As Boolean = (ed = 2)
        Dim nNation() As Integer = If(ed2, New Integer() {0, 2280, 4560, 6840}, New Integer() {0, 2520, 5040, 7560})
        Dim nClassIndex As Integer = If(ed2, &H2F8, &H348)
        Dim nLevelIndex As Integer = If(ed2, &H4C, &H54)
        Dim nTechnic As Integer = If(ed2, 52, 56)
        Dim b(nNation(3) + 3 * nClassIndex - 1) As Byte
        For n As Integer = 0 To 3
            For c As Integer = 0 To 2
                For l As Integer = 0 To 9
                    Dim idx As Integer = 30 * n + 10 * c + l
                    Dim r As Integer = nNation(n) + c * nClassIndex + l * nLevelIndex
                    PutU32(b, r + 36, 3000 + 50 * idx)
                    PutU16(b, r + 40, 100 + idx)
                    PutU16(b, r + 44, 10 + idx)
                    PutU16(b, r + 46, 20 + idx)
                    PutU16(b, r + 48, 30 + idx)
                    For f As Integer = 0 To 4
                        PutU16(b, r + nTechnic + 2 * f, idx Mod 20 + 3 * f)
                    Next
                Next
            Next
        Next
        Return b
    End Function

    ''' <summary>
    ''' HlgShipPara.znd: 4 nations x 5/8 classes x 32 records (mod_ShipBoardList).
    ''' </summary>
    Private Function MakeShipBoards(ByVal ed As Integer) As Byte()
        Dim ed2 As Boolean = (ed = 2)
        Dim nNation() As Integer = If(ed2, New Integer() {0, 18560, 37120, 55680}, New Integer() {0, 32256, 64512, 96768})
        Dim nSeek() As Integer = If(ed2, New Integer() {36, 44, 52, 72, 114}, New Integer() {36, 44, 52, 76, 120})
        Dim nClasses As Integer = If(ed2, 5, 8)
        Dim nClassIndex As Integer = If(ed2, &HE80, &HFC0)
        Dim nLevelIndex As Integer = If(ed2, &H74, &H7E)
        Dim b(4 * nClasses * nClassIndex - 1) As Byte
        For n As Integer = 0 To 3
            For c As Integer = 0 To nClasses - 1
                For l As Integer = 0 To 31
                    Dim idx As Integer = 32 * (nClasses * n + c) + l
                    Dim r As Integer = nNation(n) + c * nClassIndex + l * nLevelIndex
                    PutU32(b, r + nSeek(0), 5000 + 10 * idx)
                    PutU16(b, r + nSeek(0) + 4, 100 + idx)
                    PutU16(b, r + nSeek(1), 2000 + idx)
                    PutByte(b, r + 51, 1)
                    For f As Integer = 0 To 4
                        PutU16(b, r + nSeek(2) + 2 * f, idx Mod 60 + 2 * f)
                    Next
                    PutU16(b, r + nSeek(3), 10000 + idx)
                    PutU16(b, r + nSeek(4), 1 + idx Mod 30)
                Next
            Next
        Next
        Return b
    End Function

    ''' <summary>
    ''' Writes &lt;args(0) or "samples"&gt;/edition2 and /edition3 and prints the two save paths.
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        Dim sRoot As String = If(args.Length > 0, args(0), "samples")
        For Each nEdition As Integer In New Integer() {2, 3}
            Console.WriteLine(WriteSample(Path.Combine(sRoot, "edition" & nEdition), nEdition))
        Next
    End Sub
End Module
