<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.スタートストップボタン = New System.Windows.Forms.Button()
        Me.リセットボタン = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerView = New System.Windows.Forms.Label()
        Me.NumericMin = New System.Windows.Forms.NumericUpDown()
        Me.NumericHour = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.最前面に表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.オプションToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.最前面に表示ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.回数 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.回数設定 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.経過 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.NumericSec = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.現在の日付用 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.現在の日付 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip終了予定 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Numeric秒前 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.音楽参照BTN = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MediaFileLocate = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        CType(Me.NumericMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericHour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.回数設定, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericSec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Numeric秒前, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'スタートストップボタン
        '
        Me.スタートストップボタン.AutoSize = True
        Me.スタートストップボタン.BackColor = System.Drawing.Color.Bisque
        Me.スタートストップボタン.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.スタートストップボタン.Location = New System.Drawing.Point(505, 88)
        Me.スタートストップボタン.Name = "スタートストップボタン"
        Me.スタートストップボタン.Size = New System.Drawing.Size(137, 66)
        Me.スタートストップボタン.TabIndex = 0
        Me.スタートストップボタン.Text = "スタート"
        Me.スタートストップボタン.UseVisualStyleBackColor = False
        '
        'リセットボタン
        '
        Me.リセットボタン.BackColor = System.Drawing.Color.Moccasin
        Me.リセットボタン.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.リセットボタン.Location = New System.Drawing.Point(505, 162)
        Me.リセットボタン.Name = "リセットボタン"
        Me.リセットボタン.Size = New System.Drawing.Size(137, 66)
        Me.リセットボタン.TabIndex = 3
        Me.リセットボタン.Text = "リセット"
        Me.リセットボタン.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.Label1.Location = New System.Drawing.Point(154, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 28)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "分"
        '
        'Timer1
        '
        '
        'TimerView
        '
        Me.TimerView.AutoSize = True
        Me.TimerView.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TimerView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimerView.Font = New System.Drawing.Font("Meiryo UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimerView.Location = New System.Drawing.Point(346, 69)
        Me.TimerView.Name = "TimerView"
        Me.TimerView.Size = New System.Drawing.Size(126, 37)
        Me.TimerView.TabIndex = 6
        Me.TimerView.Text = "0:00:00"
        '
        'NumericMin
        '
        Me.NumericMin.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.NumericMin.Location = New System.Drawing.Point(110, 70)
        Me.NumericMin.Name = "NumericMin"
        Me.NumericMin.Size = New System.Drawing.Size(43, 36)
        Me.NumericMin.TabIndex = 4
        '
        'NumericHour
        '
        Me.NumericHour.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericHour.Location = New System.Drawing.Point(17, 69)
        Me.NumericHour.Name = "NumericHour"
        Me.NumericHour.Size = New System.Drawing.Size(41, 36)
        Me.NumericHour.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.Label2.Location = New System.Drawing.Point(60, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 28)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "時間"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.最前面に表示ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(149, 26)
        '
        '最前面に表示ToolStripMenuItem
        '
        Me.最前面に表示ToolStripMenuItem.Name = "最前面に表示ToolStripMenuItem"
        Me.最前面に表示ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.最前面に表示ToolStripMenuItem.Text = "最前面に表示"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.オプションToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(654, 26)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'オプションToolStripMenuItem
        '
        Me.オプションToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.最前面に表示ToolStripMenuItem1})
        Me.オプションToolStripMenuItem.Name = "オプションToolStripMenuItem"
        Me.オプションToolStripMenuItem.Size = New System.Drawing.Size(80, 22)
        Me.オプションToolStripMenuItem.Text = "オプション"
        '
        '最前面に表示ToolStripMenuItem1
        '
        Me.最前面に表示ToolStripMenuItem1.Name = "最前面に表示ToolStripMenuItem1"
        Me.最前面に表示ToolStripMenuItem1.Size = New System.Drawing.Size(148, 22)
        Me.最前面に表示ToolStripMenuItem1.Text = "最前面に表示"
        '
        '回数
        '
        Me.回数.AutoSize = True
        Me.回数.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.回数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.回数.Font = New System.Drawing.Font("Meiryo UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.回数.Location = New System.Drawing.Point(346, 236)
        Me.回数.Name = "回数"
        Me.回数.Size = New System.Drawing.Size(34, 37)
        Me.回数.TabIndex = 14
        Me.回数.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(440, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 18)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "回目"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 266)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(308, 18)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "ミュート設定ですと音が鳴りませんのでご注意ください"
        '
        '回数設定
        '
        Me.回数設定.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.回数設定.Location = New System.Drawing.Point(17, 124)
        Me.回数設定.Name = "回数設定"
        Me.回数設定.Size = New System.Drawing.Size(69, 36)
        Me.回数設定.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.Label5.Location = New System.Drawing.Point(92, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 28)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "回繰り返す"
        '
        '経過
        '
        Me.経過.AutoSize = True
        Me.経過.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.経過.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.経過.Font = New System.Drawing.Font("Meiryo UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経過.Location = New System.Drawing.Point(346, 164)
        Me.経過.Name = "経過"
        Me.経過.Size = New System.Drawing.Size(126, 37)
        Me.経過.TabIndex = 19
        Me.経過.Text = "0:00:00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(320, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 28)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "経過時間"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(267, 18)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "繰り返し設定が0の場合無制限に繰り返します。"
        '
        'Timer2
        '
        '
        'NumericSec
        '
        Me.NumericSec.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.NumericSec.Location = New System.Drawing.Point(190, 70)
        Me.NumericSec.Name = "NumericSec"
        Me.NumericSec.Size = New System.Drawing.Size(45, 36)
        Me.NumericSec.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(237, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 28)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "秒間隔"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 28)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "設定"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(325, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 34)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "残りラップ時間"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        '現在の日付用
        '
        Me.現在の日付用.Enabled = True
        Me.現在の日付用.Interval = 1000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.現在の日付, Me.ToolStrip終了予定})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 390)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(654, 22)
        Me.StatusStrip1.TabIndex = 27
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        '現在の日付
        '
        Me.現在の日付.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.現在の日付.Name = "現在の日付"
        Me.現在の日付.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStrip終了予定
        '
        Me.ToolStrip終了予定.Name = "ToolStrip終了予定"
        Me.ToolStrip終了予定.Size = New System.Drawing.Size(0, 17)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.Label11.Location = New System.Drawing.Point(75, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(211, 28)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "秒前にBeep音を鳴らす"
        '
        'Numeric秒前
        '
        Me.Numeric秒前.Font = New System.Drawing.Font("メイリオ", 14.25!)
        Me.Numeric秒前.Location = New System.Drawing.Point(17, 203)
        Me.Numeric秒前.Name = "Numeric秒前"
        Me.Numeric秒前.Size = New System.Drawing.Size(52, 36)
        Me.Numeric秒前.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(320, 205)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 28)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "繰り返し数"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 166)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(163, 34)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "残りラップ時間の"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        '音楽参照BTN
        '
        Me.音楽参照BTN.Location = New System.Drawing.Point(9, 342)
        Me.音楽参照BTN.Name = "音楽参照BTN"
        Me.音楽参照BTN.Size = New System.Drawing.Size(121, 30)
        Me.音楽参照BTN.TabIndex = 33
        Me.音楽参照BTN.Text = "再生ファイルを選択"
        Me.音楽参照BTN.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(608, 337)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer1.TabIndex = 34
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'MediaFileLocate
        '
        Me.MediaFileLocate.AutoSize = True
        Me.MediaFileLocate.BackColor = System.Drawing.SystemColors.Control
        Me.MediaFileLocate.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MediaFileLocate.Location = New System.Drawing.Point(13, 327)
        Me.MediaFileLocate.Name = "MediaFileLocate"
        Me.MediaFileLocate.Size = New System.Drawing.Size(0, 20)
        Me.MediaFileLocate.TabIndex = 35
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(136, 348)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(452, 36)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "再生したい音楽ファイルを指定する場合は「再生ファイルを選択」をクリックし、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "音楽ファイルを指定してください"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(654, 412)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.MediaFileLocate)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.音楽参照BTN)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Numeric秒前)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NumericSec)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.経過)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.回数設定)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.回数)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumericHour)
        Me.Controls.Add(Me.TimerView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericMin)
        Me.Controls.Add(Me.スタートストップボタン)
        Me.Controls.Add(Me.リセットボタン)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "ラップ"
        CType(Me.NumericMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericHour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.回数設定, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericSec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Numeric秒前, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents スタートストップボタン As System.Windows.Forms.Button
    Friend WithEvents リセットボタン As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimerView As System.Windows.Forms.Label
    Friend WithEvents NumericMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 最前面に表示ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents オプションToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 最前面に表示ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 回数 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 回数設定 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 経過 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents NumericSec As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents 現在の日付用 As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents 現在の日付 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip終了予定 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Numeric秒前 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents 音楽参照BTN As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents MediaFileLocate As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

End Class
