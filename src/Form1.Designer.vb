<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.Label5 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.組員名單ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.梁敏自己打ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.李天兒ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.李家菁ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.李成光ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.陳嘉樂ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button2 = New System.Windows.Forms.Button
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(28, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "※遊戲玩法"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(28, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "接開始之後輸入數字再按猜。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(28, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "之後提示會顯示你猜的數字是太大還是太小,"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(28, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "可以以這個作為參考~"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(94, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 24)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "確定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(18, 220)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(254, 32)
        Me.AxWindowsMediaPlayer1.TabIndex = 5
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(28, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(157, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "在30秒內猜到會有特別獎勵!!"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.組員名單ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(284, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '組員名單ToolStripMenuItem
        '
        Me.組員名單ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.梁敏自己打ToolStripMenuItem, Me.李天兒ToolStripMenuItem, Me.李家菁ToolStripMenuItem, Me.李成光ToolStripMenuItem, Me.陳嘉樂ToolStripMenuItem})
        Me.組員名單ToolStripMenuItem.Name = "組員名單ToolStripMenuItem"
        Me.組員名單ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.組員名單ToolStripMenuItem.Text = "組員名單"
        '
        '梁敏自己打ToolStripMenuItem
        '
        Me.梁敏自己打ToolStripMenuItem.Name = "梁敏自己打ToolStripMenuItem"
        Me.梁敏自己打ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.梁敏自己打ToolStripMenuItem.Text = "張小明"
        '
        '李天兒ToolStripMenuItem
        '
        Me.李天兒ToolStripMenuItem.Name = "李天兒ToolStripMenuItem"
        Me.李天兒ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.李天兒ToolStripMenuItem.Text = "王大文"
        '
        '李家菁ToolStripMenuItem
        '
        Me.李家菁ToolStripMenuItem.Name = "李家菁ToolStripMenuItem"
        Me.李家菁ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.李家菁ToolStripMenuItem.Text = "黃志強"
        '
        '李成光ToolStripMenuItem
        '
        Me.李成光ToolStripMenuItem.Name = "李成光ToolStripMenuItem"
        Me.李成光ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.李成光ToolStripMenuItem.Text = "何美玲"
        '
        '陳嘉樂ToolStripMenuItem
        '
        Me.陳嘉樂ToolStripMenuItem.Name = "陳嘉樂ToolStripMenuItem"
        Me.陳嘉樂ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.陳嘉樂ToolStripMenuItem.Text = "周子豪"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(178, 191)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "回復-v-"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(284, 264)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0.8
        Me.Text = "超級無敵估估下"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 組員名單ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 梁敏自己打ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 李天兒ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 李家菁ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 李成光ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 陳嘉樂ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
