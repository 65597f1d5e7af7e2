Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports AxWMPLib
Imports Xunit
Imports 音效辅助软件

' Drives the real Form1 in a fresh current directory, as a user would: the form shown, the
' button's tab page selected, the mouse pressed and released on the button.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Read before the constructor changes directory, because field initializers run first; Dispose
    ''' returns here.
    ''' </summary>
    Private ReadOnly strOldDir As String = CurDir()
    ''' <summary>
    ''' A random name under the temp folder gives each test its own empty directory, since xUnit
    ''' builds a new instance of this class for every test.
    ''' </summary>
    Private ReadOnly strDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly frm As New Form1
    Private ReadOnly player As AxWindowsMediaPlayer
    ''' <summary>
    ''' Counts the dialogs the timer in Press answered, summed over every press in one test.
    ''' </summary>
    Private intDialogs As Integer

    Public Sub New()
        Directory.CreateDirectory(strDir)
        ' Sound builds expected paths from CurDir, so the change must happen before the form runs
        ' any button.
        ChDir(strDir)
        frm.Show()
        ' Find indexes the first match, so a missing control name throws here rather than leaving
        ' player as Nothing.
        player = CType(Find("AxWindowsMediaPlayer1"), AxWindowsMediaPlayer)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Close()
        ' Leaving the directory before deleting it lets the recursive delete remove it along with
        ' every file the test made.
        ChDir(strOldDir)
        Directory.Delete(strDir, True)
    End Sub

    Private Function Find(ByVal strName As String) As Control
        ' The True argument searches nested containers, so buttons inside tab pages are found too.
        Return frm.Controls.Find(strName, True)(0)
    End Function

    Private Function Sound(ByVal strName As String) As String
        ' Joined with a backslash rather than Path.Combine, producing the exact string URL is
        ' compared with, e.g. the directory & "\" & "net1.mp3".
        Return CurDir() & "\" & strName
    End Function

    Private Sub MakeFile(ByVal strName As String, ByVal strText As String)
        File.WriteAllText(Path.Combine(strDir, strName), strText)
    End Sub

    Private Function ReadFile(ByVal strName As String) As String
        Return File.ReadAllText(Path.Combine(strDir, strName))
    End Function

    ' Presses and releases a mouse button on the named button; a dialog that opens meanwhile is
    ' answered with strChosen, or cancelled when strChosen is Nothing.
    Private Sub Press(ByVal strName As String, Optional ByVal button As MouseButtons = MouseButtons.Left, Optional ByVal strChosen As String = Nothing)
        Dim ctl As Control = Find(strName)
        ' Selecting the page first puts the button on the active tab, as a user would see it.
        If TypeOf ctl.Parent Is TabPage Then CType(ctl.Parent.Parent, TabControl).SelectedTab = CType(ctl.Parent, TabPage)
        ' Lets the tab switch finish before the mouse messages arrive.
        Application.DoEvents()
        Dim tmr As New Timer With {.Interval = 50}
        ' WndProc blocks while a modal dialog runs, but a Windows Forms timer still ticks on that
        ' dialog's message loop, so the dialog is answered from inside.
        AddHandler tmr.Tick, Sub()
                                 For Each dlg As Form In Application.OpenForms
                                     ' Only a visible form other than the main one counts as the
                                     ' dialog.
                                     If dlg Is frm OrElse Not dlg.Visible Then Continue For
                                     intDialogs += 1
                                     If strChosen Is Nothing Then
                                         dlg.CancelButton.PerformClick()
                                     Else
                                         ' The full path is typed into the focused control before
                                         ' accepting.
                                         dlg.ActiveControl.Text = Path.Combine(strDir, strChosen)
                                         dlg.AcceptButton.PerformClick()
                                     End If
                                     ' One dialog is handled per tick.
                                     Exit For
                                 Next
                             End Sub
        tmr.Start()
        ' The button's window gets WM_LBUTTONDOWN/UP or WM_RBUTTONDOWN/UP at (5, 5).
        Dim intDown As Integer = If(button = MouseButtons.Left, &H201, &H204)
        ' WndProc is protected, so reflection is needed to deliver raw messages.
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        Try
            ' The message after each down code is its matching up message, so down is always
            ' followed by release.
            For Each intMsg As Integer In {intDown, intDown + 1}
                ' The down message marks the left or right button as held (1 or 2); the up message
                ' carries no buttons.
                wndProc.Invoke(ctl, {Message.Create(ctl.Handle, intMsg, New IntPtr(If(intMsg = intDown, If(button = MouseButtons.Left, 1, 2), 0)), New IntPtr(&H50005))})
            Next
        Finally
            ' In Finally, so the timer stops even when a message handler throws.
            tmr.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Start_ShowsNineTabPagesWithTheirButtons()
        Dim tabs As TabControl = CType(Find("TabControl1"), TabControl)
        Assert.Equal("網路音效補件v1", frm.Text)
        Assert.Equal({"搞笑音效", "交通音效", "主持人專用", "生活音效", "舞曲音效", "人物音效", "搖滾音效", "自定義", "說明"},
                     tabs.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
        ' Counts only buttons placed directly on the tab pages.
        Assert.Equal(215, tabs.TabPages.Cast(Of TabPage).Sum(Function(p) p.Controls.OfType(Of Button).Count()))
    End Sub

    <Fact>
    Public Sub FixedSoundButton_PlaysItsFileFromTheCurrentDirectory()
        MakeFile("police.mp3", "police")
        Press("Button47")
        Assert.Equal(Sound("police.mp3"), player.URL)
        Assert.True(player.Playing)
    End Sub

    <Fact>
    Public Sub CommonButtons_OnBothPages_PlayTheirNetFiles()
        ' The net files are never made, so only URL is checked; Playing would be False.
        Press("Button195")
        Assert.Equal(Sound("net1.mp3"), player.URL)
        Press("Button215")
        Assert.Equal(Sound("net15.mp3"), player.URL)
    End Sub

    <Fact>
    Public Sub StopButton_StopsTheSoundThatPlays()
        MakeFile("tuolaji.mp3", "tractor")
        Press("Button46")
        Assert.Equal(Sound("tuolaji.mp3"), player.URL)
        Assert.True(player.Playing)
        Press("Button13")
        Assert.False(player.Playing)
    End Sub

    <Fact>
    Public Sub CustomButton_LeftClick_AsksForAMissingFile_ThenPlaysIt()
        MakeFile("chosen.mp3", "chosen")
        Press("Button33", strChosen:="chosen.mp3")
        Assert.Equal(1, intDialogs)
        ' The chosen file is copied under the button's number but not played, so URL stays empty.
        Assert.Equal("chosen", ReadFile("33.mp3"))
        Assert.Equal("", player.URL)
        Press("Button33")
        ' The second press finds the copy, opens no new dialog and plays it.
        Assert.Equal(1, intDialogs)
        Assert.Equal(Sound("33.mp3"), player.URL)
    End Sub

    <Fact>
    Public Sub CustomButton_LeftClick_Cancelled_CopiesNothing()
        Press("Button172")
        ' Cancelling still counts one dialog, but nothing is copied.
        Assert.Equal(1, intDialogs)
        Assert.False(File.Exists(Path.Combine(strDir, "172.mp3")))
    End Sub

    <Fact>
    Public Sub CustomButton_RightClick_ReplacesAnExistingFile()
        MakeFile("40.mp3", "old")
        MakeFile("chosen.mp3", "new")
        ' A right click opens the dialog even though 40.mp3 already exists, and overwrites it.
        Press("Button40", MouseButtons.Right, "chosen.mp3")
        Assert.Equal(1, intDialogs)
        Assert.Equal("new", ReadFile("40.mp3"))
        Assert.Equal("", player.URL)
    End Sub

    <Theory>
    <InlineData("SelfDefine1", "elfDefine1.mp3")>
    <InlineData("Button58", "58.mp3")>
    Public Sub OtherCustomButtons_RightClick_ChoosesTheFileThatTheLeftClickPlays(ByVal strButton As String, ByVal strFile As String)
        MakeFile("chosen.mp3", "chosen")
        ' The file written by the right click is the one the following left click plays, with no
        ' second dialog.
        Press(strButton, MouseButtons.Right, "chosen.mp3")
        Assert.Equal("chosen", ReadFile(strFile))
        Press(strButton)
        Assert.Equal(1, intDialogs)
        Assert.Equal(Sound(strFile), player.URL)
    End Sub
End Class
