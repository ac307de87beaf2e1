Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each job of the window, through Form1 as the program creates it. A sound is seen through ALSA:
''' its default device is pointed at a file, which each sound played opens anew.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Raw output file of ALSA's default device. 鳴る deletes it before an action and then waits for
    ''' it to appear, so its existence afterwards means a sound was opened during that action.
    ''' </summary>
    Private Shared ReadOnly 音 As String = IO.Path.Combine(IO.Path.GetTempPath(), "タイマー音.raw")
    Private ReadOnly f As Form1

    ''' <summary>
    ''' Runs once, before any instance is built. It writes an ALSA config whose default PCM is a
    ''' file plugin that writes raw samples to 音 and sends playback to a null slave. It then points
    ''' ALSA_CONFIG_PATH at that config before any form exists.
    ''' </summary>
    Shared Sub New()
        Dim 設定ファイル = IO.Path.Combine(IO.Path.GetTempPath(), "タイマー音.conf")
        IO.File.WriteAllText(設定ファイル, "pcm.!default { type file" & vbLf & "slave.pcm { type null }" & vbLf & "file """ & 音 & """" & vbLf & "format raw }" & vbLf)
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", 設定ファイル)
    End Sub

    Public Sub New()
        ' The culture is set before the form is built, so CDate in 現在の日時 parses the date text
        ' under the same ja-JP culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP")
        f = New Form1()
        ' Showing the form puts it in Application.OpenForms, where 押して応える finds any other window
        ' by excluding f.
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance per test, so each test owns one Form1 and closes it here.
        f.Close()
    End Sub

    Private Sub 設定(時 As Integer, 分 As Integer, 秒 As Integer, 回 As Integer, 秒前 As Integer)
        f.NumericHour.Value = 時
        f.NumericMin.Value = 分
        f.NumericSec.Value = 秒
        f.回数設定.Value = 回
        f.Numeric秒前.Value = 秒前
    End Sub

    ''' <summary>One second: each of Timer1 and Timer2 that is running ticks once, through its Tick event.</summary>
    Private Sub 秒経過(Optional 秒数 As Integer = 1)
        ' OnTick is protected, so reflection reaches it. Invoking it raises Tick at once on the
        ' test thread, whatever the interval. Enabled is checked on every tick because a handler
        ' can stop a timer partway, as the last lap in ラップ does.
        Dim onTick = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i = 1 To 秒数
            For Each t In {f.Timer1, f.Timer2}
                If t.Enabled Then onTick.Invoke(t, {EventArgs.Empty})
            Next
        Next
    End Sub

    ''' <summary>Clicks the button and hands the window that it opens, if any, to 応答, which closes it.</summary>
    Private Sub 押して応える(ボタン As Button, 応答 As Action(Of Form))
        ' PerformClick blocks while a modal dialog runs, but that dialog's message loop still
        ' delivers this timer's ticks. The timer stops on the first other open form it finds and
        ' hands it to 応答. If nothing opens, the click simply returns.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim 窓 = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o IsNot f)
                               If 窓 IsNot Nothing Then
                                   t.Stop()
                                   応答(窓)
                               End If
                           End Sub
        t.Start()
        Try
            ボタン.PerformClick()
        Finally
            ' Disposed even if the click throws, so the timer cannot fire into a later test.
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Clicks the button and returns the text of the message box it shows (Mono's MessageBoxForm keeps it in msgbox_text), or "" when none shows.</summary>
    Private Function 押して文言(ボタン As Button) As String
        ' Stays "" when no message box opens, which the tests read as the start being accepted.
        Dim 文言 = ""
        押して応える(ボタン, Sub(窓)
                          文言 = 窓.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(窓)
                          窓.Close()
                      End Sub)
        Return 文言
    End Function

    ''' <summary>Runs 動作 and tells whether a sound was played within a second and a half.</summary>
    Private Function 鳴る(動作 As Action) As Boolean
        ' Deleting first keeps a file left by an earlier sound from counting. File.Delete does not
        ' throw when the file is absent.
        IO.File.Delete(音)
        動作()
        ' Fifteen polls at 100 ms give up to 1.5 seconds for the sound to open the device.
        For i = 1 To 15
            If IO.File.Exists(音) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ''' <summary>The five settings that a run locks.</summary>
    Private Function 設定欄() As NumericUpDown()
        Return {f.NumericHour, f.NumericMin, f.NumericSec, f.回数設定, f.Numeric秒前}
    End Function

    <Fact>
    Public Sub 起動()
        ' The assembly's entry point is declared on Form1.
        Assert.Same(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Assert.Equal("ラップ", f.Text)
        Dim 文字 = New List(Of String)
        ' The lambda recurses, so text of controls nested inside containers is collected too.
        Dim 集める As Action(Of Control) = Sub(c)
                                            文字.Add(c.Text)
                                            For Each k As Control In c.Controls
                                                集める(k)
                                            Next
                                        End Sub
        集める(f)
        For Each s In {"時間", "分", "秒間隔", "回繰り返す", "秒前にBeep音を鳴らす", "残りラップ時間", "経過時間", "繰り返し数", "スタート", "リセット", "再生ファイルを選択"}
            Assert.Contains(s, 文字)
        Next
        Assert.Equal("オプション", f.MenuStrip1.Items(0).Text)
        Assert.True(f.StatusStrip1.Visible)
    End Sub

    <Fact>
    Public Sub ラップ()
        設定(0, 0, 3, 2, 0)
        ' With a 3 s interval and 2 laps, one tick leaves 0:00:02 remaining and 0:00:01 elapsed.
        ' Tick 3 ends lap 1. Tick 4 shows 0:00:02 again, so the countdown restarts at each lap
        ' end. Tick 6 ends lap 2, which matches 回数設定, and the run stops.
        Assert.Equal("", 押して文言(f.スタートストップボタン))
        Assert.Equal("停止", f.スタートストップボタン.Text)
        Assert.False(設定欄().Any(Function(c) c.Enabled))
        秒経過()
        Assert.Equal("0:00:02", f.TimerView.Text)
        Assert.Equal("0:00:01", f.経過.Text)
        秒経過(2)
        Assert.Equal("1", f.回数.Text)
        秒経過()
        Assert.Equal("0:00:02", f.TimerView.Text)
        秒経過(2)
        Assert.Equal("2", f.回数.Text)
        Assert.Equal("スタート", f.スタートストップボタン.Text)
        Assert.True(設定欄().All(Function(c) c.Enabled))
        Assert.False(f.Timer1.Enabled Or f.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub 回数設定0は止めるまで繰り返す()
        設定(0, 0, 1, 0, 0)
        押して文言(f.スタートストップボタン)
        秒経過(5)
        ' A count of 0 keeps repeating: five 1 s ticks give five laps, and both timers still run.
        Assert.Equal("5", f.回数.Text)
        Assert.Equal("停止", f.スタートストップボタン.Text)
        Assert.True(f.Timer1.Enabled And f.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub 開始前の確認()
        ' The pairs are hour, minute, second and beep lead. All zeros is reported as unset. Minute
        ' 60, second 75 and hour 24 are rejected, as are a lead of 60 and a lead longer than the
        ' interval. The final 23:59:59 with lead 59 is accepted.
        For Each 値 In {({0, 0, 0, 0}, "タイマーが設定されていません"),
                       ({0, 60, 0, 0}, "有効な時間が設定されていません"),
                       ({0, 0, 75, 0}, "有効な時間が設定されていません"),
                       ({24, 0, 0, 0}, "有効な時間が設定されていません"),
                       ({0, 1, 0, 60}, "有効な時間が設定されていません"),
                       ({0, 0, 5, 10}, "有効な時間が設定されていません")}
            設定(値.Item1(0), 値.Item1(1), 値.Item1(2), 1, 値.Item1(3))
            Assert.Equal(値.Item2, 押して文言(f.スタートストップボタン))
            Assert.Equal("スタート", f.スタートストップボタン.Text)
            Assert.False(f.Timer1.Enabled)
        Next
        設定(23, 59, 59, 1, 59)
        Assert.Equal("", 押して文言(f.スタートストップボタン))
        Assert.Equal("停止", f.スタートストップボタン.Text)
    End Sub

    <Fact>
    Public Sub 停止と再開()
        設定(0, 0, 2, 3, 0)
        ' With a media file set, lap 1 ends at tick 2, so by tick 3 the player is playing.
        f.MediaFileLocate.Text = "lap.mp3"
        押して文言(f.スタートストップボタン)
        秒経過(3)
        Assert.True(f.AxWindowsMediaPlayer1.Ctlcontrols.Playing)
        押して文言(f.スタートストップボタン)
        Assert.Equal("再開", f.スタートストップボタン.Text)
        Assert.False(f.AxWindowsMediaPlayer1.Ctlcontrols.Playing)
        秒経過(5)
        ' Five ticks while paused leave both readings where the third tick put them. One more tick
        ' after resuming ends lap 2.
        Assert.Equal("0:00:01", f.TimerView.Text)
        Assert.Equal("0:00:03", f.経過.Text)
        押して文言(f.スタートストップボタン)
        Assert.Equal("停止", f.スタートストップボタン.Text)
        秒経過()
        Assert.Equal("0:00:00", f.TimerView.Text)
        Assert.Equal("0:00:04", f.経過.Text)
        Assert.Equal("2", f.回数.Text)
    End Sub

    <Fact>
    Public Sub リセット()
        設定(1, 2, 3, 0, 0)
        f.MediaFileLocate.Text = "lap.mp3"
        押して文言(f.スタートストップボタン)
        秒経過(2)
        f.リセットボタン.PerformClick()
        ' After reset the readings use a two-digit hour, unlike the 0:00:00 form shown during a
        ' run.
        Assert.Equal("00:00:00", f.TimerView.Text)
        Assert.Equal("00:00:00", f.経過.Text)
        Assert.Equal({0D, 0D, 0D}, {f.NumericHour.Value, f.NumericMin.Value, f.NumericSec.Value})
        Assert.Equal("0", f.回数.Text)
        Assert.Equal("", f.MediaFileLocate.Text)
        Assert.Equal("スタート", f.スタートストップボタン.Text)
        Assert.True(設定欄().All(Function(c) c.Enabled))
        Assert.False(f.Timer1.Enabled Or f.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub 予告のBeep()
        設定(0, 0, 5, 1, 3)
        押して文言(f.スタートストップボタン)
        ' With a 5 s interval and a 3 s lead, tick 1 leaves 4 s and makes no sound. Tick 2 reaches
        ' 3 s and beeps.
        Assert.False(鳴る(Sub() 秒経過()))
        Assert.True(鳴る(Sub() 秒経過()))
        Assert.Equal("0:00:03", f.TimerView.Text)
    End Sub

    <Fact>
    Public Sub ラップ終了の音()
        ' A beep point equal to the interval is never reached, so only the lap end sounds.
        設定(0, 0, 2, 2, 2)
        押して文言(f.スタートストップボタン)
        秒経過()
        ' With no media file, the lap end at tick 2 beeps. After a file is set, the lap end at
        ' tick 4 starts the player and makes no beep.
        Assert.True(鳴る(Sub() 秒経過()))
        f.MediaFileLocate.Text = "lap.mp3"
        秒経過()
        Assert.False(鳴る(Sub() 秒経過()))
        Assert.True(f.AxWindowsMediaPlayer1.Ctlcontrols.Playing)
        Assert.Equal("2", f.回数.Text)
    End Sub

    <Fact>
    Public Sub 再生ファイルを選択()
        Dim ファイル = IO.Path.Combine(IO.Path.GetTempPath(), "lap.mp3")
        IO.File.WriteAllText(ファイル, "")
        押して応える(f.音楽参照BTN, Sub(窓) 窓.Close())
        Assert.Equal("", f.MediaFileLocate.Text)
        押して応える(f.音楽参照BTN, Sub(窓)
                                      窓.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox)).Text = ファイル
                                      窓.AcceptButton.PerformClick()
                                  End Sub)
        Assert.StartsWith("音楽ファイル|", f.OpenFileDialog1.Filter)
        Assert.Equal(ファイル, f.AxWindowsMediaPlayer1.URL)
        Assert.Equal(ファイル, f.MediaFileLocate.Text)
    End Sub

    <Fact>
    Public Sub 最前面に表示()
        f.最前面に表示ToolStripMenuItem1.PerformClick()
        Assert.True(f.TopMost And f.最前面に表示ToolStripMenuItem1.Checked)
        f.最前面に表示ToolStripMenuItem1.PerformClick()
        Assert.False(f.TopMost Or f.最前面に表示ToolStripMenuItem1.Checked)
    End Sub

    <Fact>
    Public Sub 現在の日時()
        Dim 期限 = Date.Now.AddSeconds(3)
        ' The status text is filled on its own schedule, so messages are pumped for up to 3
        ' seconds until it appears.
        Do While f.現在の日付.Text = "" And Date.Now < 期限
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Assert.StartsWith("現在の日時:", f.現在の日付.Text)
        ' Substring(6) drops the six-character prefix 現在の日時: before parsing the date.
        Assert.InRange(CDate(f.現在の日付.Text.Substring(6)), Date.Now.AddSeconds(-3), Date.Now)
    End Sub
End Class
