Module mod_Error
    ''' <summary>
    ''' Shows the pending Err description in a critical message box, then clears Err so it is not
    ''' shown again.
    ''' </summary>
    Public Sub ShowError()
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Critical, "错误")
            Err.Clear()
        End If
    End Sub
End Module
