''' <summary>
''' Makes a text box act as a note window: Escape closes it, a left-button drag moves the whole
''' form, a double-click picks a background color, and menu items close, open other forms, suspend
''' or hibernate the machine, or save the text. MouseDown records the grab point in MouseX and
''' MouseY, and MouseMove reads them back.
''' </summary>
Public Class form

    ''' <summary>
    ''' Grab point in text box coordinates; each left press resets it.
    ''' </summary>
    Dim MouseX, MouseY As Integer

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If

    End Sub

    '左クリックを押したとき

    Private Sub TextBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            MouseX = e.X
            MouseY = e.Y
        End If
    End Sub

    '左クリックを押しながらマウス移動(移動している時繰り返す・クリックを離すと終了)

    Private Sub TextBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            ' Example: grabbed at X=10, pointer now at X=25, so Left grows by 15, keeping the grab
            ' point under the pointer.
            Me.Left = Me.Left + e.X - MouseX
            Me.Top = Me.Top + e.Y - MouseY
        End If
    End Sub

    Private Sub TextBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseDoubleClick
        ' The color changes only on OK, so Cancel keeps the old one.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub お手軽メモ帳を終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles お手軽メモ帳を終了ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub このソフトについてToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles このソフトについてToolStripMenuItem.Click
        このソフトについて.Show()
    End Sub

    Private Sub スタンバイToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles スタンバイToolStripMenuItem.Click
        ' Force is False, so running applications get the suspend request first.
        Application.SetSuspendState(PowerState.Suspend, False, False)
    End Sub

    Private Sub 休止状態ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 休止状態ToolStripMenuItem.Click
        Application.SetSuspendState(PowerState.Hibernate, False, False)
    End Sub

    Private Sub 新規作成大きいToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成大きいToolStripMenuItem.Click
        新規メモ帳大きい1.Show()
    End Sub

    Private Sub 保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存ToolStripMenuItem.Click
        Dim 保存データ As String = TextBox1.Text
        ' False means overwrite rather than append; the relative name resolves against the current
        ' directory.
        Dim 出力 As New System.IO.StreamWriter("ファイル名", False)
        出力.Write(保存データ)
        出力.Close()
    End Sub
End Class
