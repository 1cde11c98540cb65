''' <summary>
''' Drives the program's main form as My.Application joins it: menu items through PerformClick,
''' text box events through the text box's own On… methods.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for each Fact, so every test gets its own form,
    ''' shown by the constructor before the test runs.
    ''' </summary>
    Private ReadOnly メモ As New お手軽メモ帳.form()

    Public Sub New()
        メモ.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first, because closing a form changes
        ' Application.OpenForms while it is being enumerated; this also closes any about or large
        ' pad windows a test opened.
        For Each 開いた As Form In Application.OpenForms.Cast(Of Form)().ToList()
            開いた.Close()
        Next
    End Sub

    Private Sub Raise(ByVal 名前 As String, ByVal e As EventArgs)
        ' Control's On… methods are protected, so they are found by reflection and invoked on
        ' TextBox1 with e as the single argument; this raises the event as user input would, and
        ' the form's handlers run.
        GetType(Control).GetMethod(名前, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(メモ.TextBox1, {e})
    End Sub

    Private Function Mouse(ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer) As MouseEventArgs
        ' The event has one click and a wheel delta of 0.
        Return New MouseEventArgs(button, 1, x, y, 0)
    End Function

    <Fact>
    Public Sub EscClosesOtherKeysDoNot()
        ' A key other than Escape must leave the form open.
        Raise("OnKeyDown", New KeyEventArgs(Keys.A))
        Assert.False(メモ.IsDisposed)
        Raise("OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(メモ.IsDisposed)
    End Sub

    <Fact>
    Public Sub LeftDragMovesByTheDrift()
        メモ.Location = New Drawing.Point(100, 100)
        ' Pressing at (50,50) and moving to (60,55) with the left button held is a drift of
        ' (10,5), so the form moves from (100,100) to (110,105).
        Raise("OnMouseDown", Mouse(MouseButtons.Left, 50, 50))
        Raise("OnMouseMove", Mouse(MouseButtons.Left, 60, 55))
        Assert.Equal(New Drawing.Point(110, 105), メモ.Location)
        ' Moving with no button held must not move the form.
        Raise("OnMouseMove", Mouse(MouseButtons.None, 90, 90))
        Assert.Equal(New Drawing.Point(110, 105), メモ.Location)
    End Sub

    <Fact>
    Public Sub DoubleClickTakesTheDialogsColour()
        メモ.ColorDialog1.Color = Drawing.Color.Red
        ' Raise blocks while the modal colour dialog is open, so this timer is set up beforehand
        ' to end that dialog with OK after 300 ms.
        Dim 閉じる As New Timer With {.Interval = 300}
        AddHandler 閉じる.Tick, Sub()
                                   閉じる.Stop()
                                   Application.OpenForms(Application.OpenForms.Count - 1).DialogResult = DialogResult.OK
                               End Sub
        閉じる.Start()
        Raise("OnMouseDoubleClick", Mouse(MouseButtons.Left, 10, 10))
        Assert.Equal(Drawing.Color.Red, メモ.TextBox1.BackColor)
    End Sub

    <Fact>
    Public Sub QuitMenuCloses()
        メモ.お手軽メモ帳を終了ToolStripMenuItem.PerformClick()
        Assert.True(メモ.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersion()
        メモ.このソフトについてToolStripMenuItem.PerformClick()
        ' Single fails if the about form did not open, or if it opened twice.
        Dim about = Application.OpenForms.OfType(Of お手軽メモ帳.このソフトについて)().Single()
        Assert.Equal("お手軽メモ帳 " & GetType(お手軽メモ帳.form).Assembly.GetName().Version.ToString(), about.Label1.Text)
    End Sub

    <Fact>
    Public Sub NewLargeMemoPadIsLarger()
        メモ.新規作成大きいToolStripMenuItem.PerformClick()
        Dim 大きい = Application.OpenForms.OfType(Of お手軽メモ帳.新規メモ帳大きい1)().Single()
        Assert.True(大きい.Width > メモ.Width AndAlso 大きい.Height > メモ.Height)
        Assert.True(大きい.TextBox1.Multiline AndAlso 大きい.TextBox1.Dock = DockStyle.Fill)
    End Sub

    <Fact>
    Public Sub SaveOverwritesTheFileWithTheMemo()
        ' The memo is saved to the relative path "ファイル名", so the test works in a new temp folder
        ' and restores the old directory before deleting that folder.
        Dim 元 = IO.Directory.GetCurrentDirectory()
        Dim 一時 = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(一時)
        IO.Directory.SetCurrentDirectory(一時)
        Try
            メモ.TextBox1.Text = "一行目" & vbCrLf & "二行目"
            メモ.保存ToolStripMenuItem.PerformClick()
            Assert.Equal("一行目" & vbCrLf & "二行目", IO.File.ReadAllText("ファイル名"))
            メモ.TextBox1.Text = "短い"
            メモ.保存ToolStripMenuItem.PerformClick()
            ' The second, shorter text must replace the whole file, with no tail left from the
            ' first one.
            Assert.Equal("短い", IO.File.ReadAllText("ファイル名"))
        Finally
            IO.Directory.SetCurrentDirectory(元)
            IO.Directory.Delete(一時, True)
        End Try
    End Sub
End Class
