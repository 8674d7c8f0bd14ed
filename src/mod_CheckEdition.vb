Module mod_CheckEdition

    ''' <summary>
    ''' Edition code; only 2 and 3 change anything in chk_SecondaryShip.
    ''' </summary>
    Public EditionCheck As Byte

End Module
