<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_UpdateDetail
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_UpdateDetail))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.重新整理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.回到更新頁ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.關閉視窗ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LoadingStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 24)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(500, 361)
        Me.WebBrowser1.TabIndex = 1
        Me.WebBrowser1.Url = New System.Uri(My.Settings.UpdateDetailUrl, System.UriKind.Absolute)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.重新整理ToolStripMenuItem, Me.回到更新頁ToolStripMenuItem, Me.關閉視窗ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(500, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '重新整理ToolStripMenuItem
        '
        Me.重新整理ToolStripMenuItem.Image = CType(resources.GetObject("重新整理ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.重新整理ToolStripMenuItem.Name = "重新整理ToolStripMenuItem"
        Me.重新整理ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.重新整理ToolStripMenuItem.Size = New System.Drawing.Size(107, 20)
        Me.重新整理ToolStripMenuItem.Text = "重新整理 (F5)"
        '
        '回到更新頁ToolStripMenuItem
        '
        Me.回到更新頁ToolStripMenuItem.Image = CType(resources.GetObject("回到更新頁ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.回到更新頁ToolStripMenuItem.Name = "回到更新頁ToolStripMenuItem"
        Me.回到更新頁ToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.回到更新頁ToolStripMenuItem.Text = "回到更新頁"
        '
        '關閉視窗ToolStripMenuItem
        '
        Me.關閉視窗ToolStripMenuItem.Image = CType(resources.GetObject("關閉視窗ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.關閉視窗ToolStripMenuItem.Name = "關閉視窗ToolStripMenuItem"
        Me.關閉視窗ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.關閉視窗ToolStripMenuItem.Size = New System.Drawing.Size(134, 20)
        Me.關閉視窗ToolStripMenuItem.Text = "關閉視窗 (Ctrl+W)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadingStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 388)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(500, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'LoadingStatusLabel1
        '
        Me.LoadingStatusLabel1.Name = "LoadingStatusLabel1"
        Me.LoadingStatusLabel1.Size = New System.Drawing.Size(85, 17)
        Me.LoadingStatusLabel1.Text = "資訊讀取中......"
        '
        'Form_UpdateDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 410)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form_UpdateDetail"
        Me.Text = "RWMCCG - 最新版更新項目"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 重新整理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents LoadingStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 回到更新頁ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 關閉視窗ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
