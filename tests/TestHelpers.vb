Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the form's default instance that the modules work on, fresh sample game
''' folders from the stand-in, the events that a user's action raises, and raw reads of a file.
''' </summary>
Module TestHelpers
    Public ReadOnly Property Form As Global.WscTrainer.WscTrainer
        Get
            Return Global.WscTrainer.My.MyProject.Forms.WscTrainer
        End Get
    End Property

    ''' <summary>
    ''' Writes a new sample folder of the edition and opens its save as 打开 does; returns the save.
    ''' </summary>
    Public Function OpenSample(ByVal nEdition As Integer) As String
        Dim sFolder As String = Path.Combine(Path.GetTempPath(), "wsc-" & Guid.NewGuid().ToString("N"))
        FileName = WscGame.GameFolder.WriteSample(sFolder, nEdition)
        OpenFile()
        Return FileName
    End Function

    ''' <summary>
    ''' Raises a control's event as the user's action does, through its protected On method.
    ''' </summary>
    Public Sub Raise(ByVal oControl As Control, ByVal sEvent As String)
        oControl.GetType().GetMethod("On" & sEvent, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing,
                                     New Type() {GetType(EventArgs)}, Nothing).Invoke(oControl, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Picks an item of a combo box as the user does.
    ''' </summary>
    Public Sub Pick(ByVal oCombo As ComboBox, ByVal nIndex As Integer)
        oCombo.SelectedIndex = nIndex
        Raise(oCombo, "SelectionChangeCommitted")
    End Sub

    ''' <summary>
    ''' A control that only the form itself reaches (Private), found by its name.
    ''' </summary>
    Public Function Find(Of T As Control)(ByVal sName As String) As T
        Return CType(Form.Controls.Find(sName, True)(0), T)
    End Function

    Public Sub ClickButton(ByVal sName As String)
        Raise(Find(Of Button)(sName), "Click")
    End Sub

    ''' <summary>
    ''' Shows the form on a tab, as the user sees it before selecting in its lists.
    ''' </summary>
    Public Sub ShowTab(ByVal oTab As TabPage)
        If Not Form.Visible Then Form.Show()
        Form.TabControl.SelectedTab = oTab
    End Sub

    ''' <summary>
    ''' Runs 保存 on a tab.
    ''' </summary>
    Public Sub SaveTab(ByVal oTab As TabPage)
        Form.TabControl.SelectedTab = oTab
        Form.menu_Save.PerformClick()
    End Sub

    Public Function ReadAt(ByVal sFile As String, ByVal nOffset As Integer, ByVal nBytes As Integer) As Long
        Dim b() As Byte = File.ReadAllBytes(sFile)
        Dim nValue As Long = 0
        For i As Integer = nBytes - 1 To 0 Step -1
            nValue = nValue * 256 + b(nOffset + i)
        Next
        Return nValue
    End Function
End Module
