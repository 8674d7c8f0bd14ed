''' <summary>
''' Checks a newly constructed form before any save is opened: eleven tabs, the first ten disabled,
''' and the refresh and unlock menu items disabled; the eleventh tab is not checked.
''' </summary>
Public Class FormTests
    <Fact>
    Public Sub FormShowsElevenTabsDisabledUntilASaveIsOpen()
        Using f As New Global.WscTrainer.WscTrainer()
            Assert.Equal(11, f.TabControl.TabPages.Count)
            Assert.Equal("玩家信息", f.TabControl.TabPages(0).Text)
            Assert.Equal("关于", f.TabControl.TabPages(10).Text)
            For i As Integer = 0 To 9
                Assert.False(f.TabControl.TabPages(i).Enabled)
            Next
            Assert.False(f.menu_Updata.Enabled)
            Assert.False(f.menu_Unlock.Enabled)
        End Using
    End Sub
End Class
