<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.休止状態ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.スタンバイToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.お手軽メモ帳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.お手軽メモ帳を終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.このソフトについてToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新規作成ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.新規作成小さいToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新規作成大きいToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新規作成普通ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.簡易ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(365, 218)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "このソフトを終了させるときはEscを押すかメニューで終了をお選びください"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowsToolStripMenuItem, Me.お手軽メモ帳ToolStripMenuItem, Me.新規作成ToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 218)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(365, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.休止状態ToolStripMenuItem, Me.スタンバイToolStripMenuItem, Me.ToolStripSeparator2})
        Me.WindowsToolStripMenuItem.Image = CType(resources.GetObject("WindowsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.WindowsToolStripMenuItem.Text = "Windows"
        '
        '休止状態ToolStripMenuItem
        '
        Me.休止状態ToolStripMenuItem.Name = "休止状態ToolStripMenuItem"
        Me.休止状態ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.休止状態ToolStripMenuItem.Text = "休止状態"
        '
        'スタンバイToolStripMenuItem
        '
        Me.スタンバイToolStripMenuItem.Name = "スタンバイToolStripMenuItem"
        Me.スタンバイToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.スタンバイToolStripMenuItem.Text = "スタンバイ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(115, 6)
        '
        'お手軽メモ帳ToolStripMenuItem
        '
        Me.お手軽メモ帳ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.お手軽メモ帳を終了ToolStripMenuItem, Me.ToolStripSeparator1, Me.このソフトについてToolStripMenuItem})
        Me.お手軽メモ帳ToolStripMenuItem.Name = "お手軽メモ帳ToolStripMenuItem"
        Me.お手軽メモ帳ToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.お手軽メモ帳ToolStripMenuItem.Text = "お手軽メモ帳"
        '
        'お手軽メモ帳を終了ToolStripMenuItem
        '
        Me.お手軽メモ帳を終了ToolStripMenuItem.Name = "お手軽メモ帳を終了ToolStripMenuItem"
        Me.お手軽メモ帳を終了ToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.お手軽メモ帳を終了ToolStripMenuItem.Text = "お手軽メモ帳を終了"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(163, 6)
        '
        'このソフトについてToolStripMenuItem
        '
        Me.このソフトについてToolStripMenuItem.Name = "このソフトについてToolStripMenuItem"
        Me.このソフトについてToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.このソフトについてToolStripMenuItem.Text = "このソフトについて"
        '
        '新規作成ToolStripMenuItem
        '
        Me.新規作成ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.新規作成小さいToolStripMenuItem, Me.新規作成大きいToolStripMenuItem, Me.新規作成普通ToolStripMenuItem, Me.ToolStripSeparator4, Me.保存ToolStripMenuItem})
        Me.新規作成ToolStripMenuItem.Name = "新規作成ToolStripMenuItem"
        Me.新規作成ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.新規作成ToolStripMenuItem.Text = "新規作成"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(155, 6)
        '
        '新規作成小さいToolStripMenuItem
        '
        Me.新規作成小さいToolStripMenuItem.Name = "新規作成小さいToolStripMenuItem"
        Me.新規作成小さいToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.新規作成小さいToolStripMenuItem.Text = "新規作成(小さい）"
        '
        '新規作成大きいToolStripMenuItem
        '
        Me.新規作成大きいToolStripMenuItem.Name = "新規作成大きいToolStripMenuItem"
        Me.新規作成大きいToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.新規作成大きいToolStripMenuItem.Text = "新規作成(大きい)"
        '
        '新規作成普通ToolStripMenuItem
        '
        Me.新規作成普通ToolStripMenuItem.Name = "新規作成普通ToolStripMenuItem"
        Me.新規作成普通ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.新規作成普通ToolStripMenuItem.Text = "新規作成(普通)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(155, 6)
        '
        '保存ToolStripMenuItem
        '
        Me.保存ToolStripMenuItem.Name = "保存ToolStripMenuItem"
        Me.保存ToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.保存ToolStripMenuItem.Text = "保存"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.簡易ヘルプToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        '簡易ヘルプToolStripMenuItem
        '
        Me.簡易ヘルプToolStripMenuItem.Name = "簡易ヘルプToolStripMenuItem"
        Me.簡易ヘルプToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.簡易ヘルプToolStripMenuItem.Text = "簡易ヘルプ"
        '
        'form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(365, 242)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "form"
        Me.Opacity = 0.7
        Me.Text = "お手軽メモ帳"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お手軽メモ帳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents お手軽メモ帳を終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents このソフトについてToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents スタンバイToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 休止状態ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 新規作成ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 新規作成小さいToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成普通ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新規作成大きいToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 簡易ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
