Module mod_CheckEdition

    ''' <summary>
    ''' Edition code; only 2 and 3 change anything in chk_SecondaryShip.
    ''' </summary>
    Public EditionCheck As Byte

    ''' <summary>
    ''' Reads the version that follows the signature (for example 2.50 or 3.00) and keeps its whole
    ''' number as the edition, sets the screen up for it, and finds the four data files in the
    ''' save's folder. OpenFile runs it with the save open and positioned after the signature.
    ''' </summary>
    Public Sub CheckEdition()
        EditionCheck = CByte(Fix(Val(New String(FileInput.ReadChars(4)))))

        chk_PlayerInfo()
        chk_SecondaryShip()
        chk_PrimaryShip()

        FilePath = IO.Path.GetDirectoryName(IO.Path.GetFullPath(FileName))
        Dim sDate As String = IO.Path.Combine(FilePath, "Date")
        Dim sHlg As String = IO.Path.Combine(sDate, "hlg6")
        If IO.Directory.Exists(sDate) Then
            Dim sHlgDirs() As String = IO.Directory.GetDirectories(sDate, "hlg6*")
            Array.Sort(sHlgDirs)
            If sHlgDirs.Length > 0 Then sHlg = sHlgDirs(0)
        End If
        WeaponFileName = IO.Path.Combine(sDate, "Weapon.znd")
        EngineFileName = IO.Path.Combine(sHlg, "HlgEnginePara.znd")
        BBridgeFileName = IO.Path.Combine(sHlg, "HlgBackPara.znd")
        ShipBoardFileName = IO.Path.Combine(sHlg, "HlgShipPara.znd")
    End Sub

End Module
