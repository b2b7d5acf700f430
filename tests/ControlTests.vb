' WinForms under Mono wants one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds real forms and shows them, then calls Application.DoEvents so that layout and
''' paint work finishes before the asserts read sizes and visibility.
''' </summary>
Public Class ControlTests
    ''' <summary>
    ''' Server files are written in this encoding, and the tests read them back in it, so the
    ''' Chinese server names must survive the round trip through RealmWindow.
    ''' </summary>
    Private Shared ReadOnly gb2312 As Encoding = Encoding.GetEncoding("gb2312")

    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        ' The search runs through all nested controls and takes the first match. A missing name
        ' raises an index error, and a control of another type raises a cast error.
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Raises a protected On... event method of a control, as Windows Forms does.</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' The On... method is looked up on Control and invoked on c. Because it is virtual, any
        ' override in the control runs, and the base method raises the event to its handlers.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Runs answer on the next modal dialog of type T once it is shown.</summary>
    Private Shared Sub Answer(Of T As Form)(ByVal answer As Action(Of T))
        ' The handler starts as Nothing so that the lambda can refer to itself when it
        ' unsubscribes.
        Dim handler As EventHandler = Nothing
        handler = Sub(s, e)
                      For Each f As Form In Application.OpenForms
                          If TypeOf f Is T AndAlso f.Visible Then
                              ' It unsubscribes before calling answer, so answer runs once even
                              ' though more Idle events follow.
                              RemoveHandler Application.Idle, handler
                              answer(CType(f, T))
                              Return
                          End If
                      Next
                  End Sub
        ' Idle fires inside the modal loop of ShowDialog, so callers must register here before the
        ' call that blocks.
        AddHandler Application.Idle, handler
    End Sub

    ''' <summary>A new game folder, given with the trailing backslash that RealmWindow expects.</summary>
    Private Shared Function NewGameFolder(ByVal ParamArray serverLines() As String) As String
        ' A random temp folder per test keeps the tests' server and realmlist files apart.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "Data", "zhCN"))
        ' With no lines the file is not created, which is the case the absent-file test needs.
        If serverLines.Length > 0 Then File.WriteAllLines(Path.Combine(folder, "realms.txt"), serverLines, gb2312)
        ' Paths are joined with &, both here and in RealmWindow, so the separator has to end the
        ' folder.
        Return folder & "\"
    End Function

    Private Shared Function ReadRealmlist(ByVal gameFolder As String, ByVal file As String) As String
        ' Trim drops any line ending written after the "set realmlist" line.
        Return IO.File.ReadAllText(gameFolder & file).Trim()
    End Function

    <Fact>
    Public Sub ProgressBar_ValueIsAPercentOfTheWidthOutOfRangeIsIgnoredAndMaximumClamps()
        Using f As New Form
            Dim bar As New ProgressBar With {.Width = 200}
            f.Controls.Add(bar)
            f.Show()
            Dim strip As PictureBox = Find(Of PictureBox)(bar, "picProgress")
            bar.Value = 50
            Application.DoEvents()
            ' The strip width is Value percent of the client width, in integer pixels: at 50 it is
            ' half.
            Assert.Equal(bar.ClientSize.Width \ 2, strip.Width)
            bar.Value = 101
            bar.Value = -1
            Application.DoEvents()
            ' Both 101 and -1 are out of range, so the value stays at 50 and the strip keeps its
            ' width.
            Assert.Equal(50.0, bar.Value)
            Assert.Equal(bar.ClientSize.Width \ 2, strip.Width)
            bar.Maximum = 20
            ' Lowering Maximum below the current value clamps the value down to 20.
            Assert.Equal(20.0, bar.Value)
        End Using
    End Sub

    <Fact>
    Public Sub DownloadBar_StagesZeroToTwoShowTheBarAnotherStageHidesIt()
        Using f As New Form
            Dim d As New DownloadBar
            f.Controls.Add(d)
            f.Show()
            Dim background As PictureBox = Find(Of PictureBox)(d, "picBackground")
            ' Stages 0, 1 and 2 show the background, the bar and the label together.
            For Each s As Integer In {0, 1, 2}
                d.stage = s
                Application.DoEvents()
                Assert.True(background.Visible AndAlso d.ProgressBar.Visible AndAlso d.lblSetupLabel.Visible)
            Next
            d.stage = 3
            Application.DoEvents()
            Assert.False(background.Visible Or d.ProgressBar.Visible Or d.lblSetupLabel.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Moveme_LeftDragMovesTheFormByTheCursorOffsetRightDragDoesNothing()
        Using f As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Point(100, 100)}
            Dim m As New moveme
            f.Controls.Add(m)
            f.Show()
            ' A right-button press and move leave the form at (100, 100).
            Raise(m, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 10, 5, 0))
            Raise(m, "OnMouseMove", New MouseEventArgs(MouseButtons.Right, 0, 30, 30, 0))
            Assert.Equal(New Point(100, 100), f.Location)
            Raise(m, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
            ' The left press is at (10, 5) and the move at (14, 2), so the form shifts by (4, -3)
            ' to (104, 97).
            Raise(m, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 14, 2, 0))
            Assert.Equal(New Point(104, 97), f.Location)
            Raise(m, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 14, 2, 0))
            ' After the button is released, a move no longer drags the form.
            Raise(m, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 40, 40, 0))
            Assert.Equal(New Point(104, 97), f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub AltWindow_ShowsTitleAndTextAndItsButtonsEndShowDialogWithTheirResult()
        Dim results As New Dictionary(Of String, DialogResult) From {{"btnOk", DialogResult.OK}, {"btnCancel", DialogResult.Cancel}}
        For Each button As String In results.Keys
            Using w As New AltWindow("Title", "Some text")
                Assert.Equal("Title", Find(Of Label)(w, "label1").Text)
                Assert.Equal("Some text", Find(Of Label)(w, "label2").Text)
                ' The answer is registered before ShowDialog blocks. It clicks the button named by
                ' the key, and the dialog result must match the value mapped to it.
                Answer(Of AltWindow)(Sub(a) Find(Of Button)(a, button).PerformClick())
                Assert.Equal(results(button), w.ShowDialog())
            End Using
        Next
    End Sub

    <Fact>
    Public Sub RealmWindow_ListsServersWritesTheFirstSelectionRewritesAndClearRemoves()
        ' The blank line and the name-only line are skipped, so two servers are listed.
        Dim game As String = NewGameFolder("甲服 1.1.1.1", "", "无地址", "乙服 2.2.2.2 http://patch/")
        Using w As New RealmWindow(game, "realms.txt")
            Dim list As ListBox = Find(Of ListBox)(w, "lstRealmList")
            Assert.Equal(New Object() {"甲服", "乙服"}, list.Items.Cast(Of Object)().ToArray())
            For Each file As String In {"realmlist.wtf", "Data\realmlist.wtf", "Data\zhCN\realmlist.wtf"}
                ' Opening the window writes the first server's address into all three
                ' realmlist.wtf copies.
                Assert.Equal("set realmlist 1.1.1.1", ReadRealmlist(game, file))
            Next
            ' Only the zhCN locale folder created by NewGameFolder gets a copy; no enCN folder is
            ' made.
            Assert.False(Directory.Exists(game & "Data\enCN"))

            list.SelectedIndex = 1
            For Each file As String In {"realmlist.wtf", "Data\realmlist.wtf", "Data\zhCN\realmlist.wtf"}
                Assert.Equal("set realmlist 2.2.2.2", ReadRealmlist(game, file))
            Next
            Assert.Contains("乙服", Find(Of Label)(w, "lblStatus").Text)

            ' Clearing deletes every realmlist.wtf under the game folder.
            w.Clear_RealmList()
            Assert.Empty(Directory.GetFiles(game, "realmlist.wtf", SearchOption.AllDirectories))
        End Using
    End Sub

    <Fact>
    Public Sub RealmWindow_CreatesAnAbsentServerFileAndOpensWithAnEmptyList()
        Dim game As String = NewGameFolder()
        Using w As New RealmWindow(game, "realms.txt")
            Assert.Empty(Find(Of ListBox)(w, "lstRealmList").Items)
            ' A missing server file is created empty, and with no servers no realmlist is written.
            Assert.Equal(0L, New FileInfo(game & "realms.txt").Length)
            Assert.False(File.Exists(game & "realmlist.wtf"))
        End Using
    End Sub

    <Fact>
    Public Sub RealmWindow_AddedServerIsListedSelectableAndKeptCancelAddsNothing()
        Dim game As String = NewGameFolder("甲服 1.1.1.1")
        Using w As New RealmWindow(game, "realms.txt")
            ' The window is shown because PerformClick only clicks a button that can be selected,
            ' which needs it visible.
            w.Show()
            Dim list As ListBox = Find(Of ListBox)(w, "lstRealmList")
            Answer(Of AddRealmWindow)(Sub(a)
                                          Find(Of TextBox)(a, "txtRealmName").Text = "新服"
                                          Find(Of TextBox)(a, "txtAddress").Text = "3.3.3.3"
                                          Find(Of TextBox)(a, "txtPatch").Text = "http://patch/"
                                          Find(Of Button)(a, "btnOk").PerformClick()
                                      End Sub)
            Find(Of Button)(w, "btnAddRealm").PerformClick()
            Assert.Equal(New Object() {"甲服", "新服"}, list.Items.Cast(Of Object)().ToArray())
            list.SelectedIndex = 1
            Assert.Equal("set realmlist 3.3.3.3", ReadRealmlist(game, "realmlist.wtf"))
            ' The added server is appended as name, address and patch separated by spaces, in
            ' gb2312.
            Assert.Equal("新服 3.3.3.3 http://patch/", File.ReadAllLines(game & "realms.txt", gb2312).Last())

            Dim before As Byte() = File.ReadAllBytes(game & "realms.txt")
            ' Cancel must leave both the list and the file's bytes unchanged.
            Answer(Of AddRealmWindow)(Sub(a) Find(Of Button)(a, "btnCancel").PerformClick())
            Find(Of Button)(w, "btnAddRealm").PerformClick()
            Assert.Equal(2, list.Items.Count)
            Assert.Equal(before, File.ReadAllBytes(game & "realms.txt"))
        End Using
        ' A fresh window rereads the file, which shows that the added server was saved.
        Using again As New RealmWindow(game, "realms.txt")
            Assert.Equal(New Object() {"甲服", "新服"}, Find(Of ListBox)(again, "lstRealmList").Items.Cast(Of Object)().ToArray())
        End Using
    End Sub
End Class
