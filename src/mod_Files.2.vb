Module mod_Files
    Public FileName As String      '存储文件名
    Public FileStream As System.IO.Stream    '创建流
    Public FileInput As System.IO.BinaryReader   '输入
    Public FileOutput As System.IO.BinaryWriter  '输出

    ''' <summary>
    ''' 打开文件流
    ''' </summary>
    ''' <param name="strFileName">文件路径</param>
    Public Sub OpenStreamOutput(ByVal strFileName As String)
        ' Opens an existing file write-only without truncating it, so later writes overwrite bytes
        ' in place; it replaces the shared FileStream that the other modules seek on.
        FileStream = New System.IO.FileStream(strFileName, IO.FileMode.Open, IO.FileAccess.Write)
        FileOutput = New System.IO.BinaryWriter(FileStream)
    End Sub

    ''' <summary>
    ''' 关闭文件流
    ''' </summary>
    Public Sub CloseStreamOutput()
        ' Flush before Close so buffered bytes reach the file; closing the writer also closes its
        ' stream.
        FileOutput.Flush()
        FileOutput.Close()
    End Sub

    Public Sub CloseStream()
        FileStream.Close()
    End Sub
End Module
