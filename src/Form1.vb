''' <summary>
''' A countdown timer form that can repeat its interval and play an alarm each time it reaches zero.
''' The start/stop button's caption is the run state: the start click loads dRemaining and enables
''' Timer1 and Timer2 together, Timer1 counts down, and Timer2 counts elapsed time up. Timer1_Tick
''' rereads the setting controls every second, so 設定OFF locks them while a run is active and 設定ON
''' unlocks them when it ends or is reset.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Countdown value shown in TimerView; only its time of day is compared or displayed.
    ''' </summary>
    Private dRemaining As DateTime
    Private dElapsed As DateTime
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim dInterval As DateTime
        Dim sHour As Integer
        Dim sMin As Integer
        Dim sSec As Integer
        Dim sBeep秒前 As Integer
        Dim sRepeated As Integer
        Dim dBeep秒前 As DateTime

        ' The settings are reread on every tick so that each reload after zero uses the entered
        ' hour, minute and second values.
        sHour = Me.NumericHour.Text
        sMin = Me.NumericMin.Text
        sSec = Me.NumericSec.Text
        sBeep秒前 = Me.Numeric秒前.Text
        sRepeated = Me.回数設定.Text
        ' A setting of 10 gives 00:00:10, so the beep plays when ten seconds remain.
        dBeep秒前 = "00:00:" & sBeep秒前
        dInterval = sHour & ":" & sMin & ":" & sSec

        dRemaining = dRemaining.AddSeconds(-1)
        Me.TimerView.Text = dRemaining
        '時間に達した場合beep音をならす
        If dRemaining = dBeep秒前 Then
            System.Media.SystemSounds.Beep.Play()
        End If

        ' A repeat setting of 0 means the countdown reloads forever and only 回数 keeps increasing.
        If sRepeated = 0 Then
            If dRemaining = CDate("0:00:00") Then
                ' 回数 counts completed cycles; CDbl accepts the "0 " text that the start click
                ' writes.
                Me.回数.Text = CDbl(回数.Text) + 1
                If Me.MediaFileLocate.Text = "" Then
                    System.Media.SystemSounds.Exclamation.Play()
                Else
                    ' Stopping before playing makes the chosen media start again from its
                    ' beginning each cycle.
                    Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
                    Me.AxWindowsMediaPlayer1.Ctlcontrols.play()
                End If
                dInterval = sHour & ":" & sMin & ":" & sSec
                dRemaining = dInterval
            End If
        Else
            If dRemaining = CDate("0:00:00") Then
                Me.回数.Text = CDbl(回数.Text) + 1

                If Me.MediaFileLocate.Text = "" Then
                    System.Media.SystemSounds.Exclamation.Play()
                Else
                    Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
                    Me.AxWindowsMediaPlayer1.Ctlcontrols.play()
                End If


                ' With 回数設定 = 3, the third zero ends the run; earlier zeros reload the interval.
                If sRepeated = CDbl(回数.Text) Then
                    Me.スタートストップボタン.Text = "スタート"
                    Call 設定ON()


                    dInterval = sHour & ":" & sMin & ":00"
                    dRemaining = dInterval
                    ' Disabling both timers ends the run, and the スタート caption makes the next
                    ' click begin a new count from zero.
                    Timer1.Enabled = False
                    Timer2.Enabled = False
                Else
                    Me.スタートストップボタン.Text = "停止"
                    Call 設定OFF()
                    dInterval = sHour & ":" & sMin & ":" & sSec
                    dRemaining = dInterval
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the times, counters and media path, so later alarms use the system sound until a file
    ''' is chosen again; the beep and repeat settings are kept.
    ''' </summary>
    Private Sub Timer1reset()
        Me.スタートストップボタン.Text = "スタート"
        Timer1.Enabled = False
        Timer2.Enabled = False

        Me.TimerView.Text = "00:00:00"
        Me.経過.Text = "00:00:00"
        dElapsed = "00:00:00"

        Me.NumericHour.Text = "00"
        Me.NumericMin.Text = "00"
        Me.NumericSec.Text = "00"
        Me.回数.Text = "0"
        Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Me.MediaFileLocate.Text = ""
        Call 設定ON()
    End Sub

    Private Sub リセットボタン_Click(sender As Object, e As EventArgs) Handles リセットボタン.Click
        Call Timer1reset()

    End Sub

    Private Sub スタートストップボタン_Click(sender As Object, e As EventArgs) Handles スタートストップボタン.Click
        Dim sHour As Integer
        Dim sMin As Integer
        Dim sSec As Integer
        Dim sBeep秒前 As Integer
        Dim dBeep秒前 As DateTime
        Dim dInterval As DateTime

        sHour = Me.NumericHour.Text
        sMin = Me.NumericMin.Text
        sSec = Me.NumericSec.Text

        sBeep秒前 = Me.Numeric秒前.Text
        ' Validation runs on every click, so a pause or resume is refused the same way a start is
        ' when the inputs fail these checks.
        If sHour = 0 And sMin = 0 And sSec = 0 Then
            MsgBox("タイマーが設定されていません")
            Exit Sub
        ElseIf sHour > 23 Or sHour < 0 Or sMin > 59 Or sMin < 0 Or sSec > 59 Or sSec < 0 Or sBeep秒前 > 59 Or sBeep秒前 < 0 Then
            MsgBox("有効な時間が設定されていません")
            Exit Sub
        End If
        dInterval = sHour & ":" & sMin & ":" & sSec
        dBeep秒前 = "00:00:" & sBeep秒前
        ' Compares the string forms of the two times, not their time values.
        If dInterval.ToString < dBeep秒前.ToString Then
            MsgBox("有効な時間が設定されていません")
            Exit Sub
        End If

        ' The caption acts as a state machine: スタート goes to 停止, 停止 goes to 再開, and 再開 goes back to
        ' 停止. Timer1_Tick also writes these literals.
        Select Case Me.スタートストップボタン.Text
            Case "スタート"
                回数.Text = "0 "
                経過.Text = "0:00:00"
                Me.スタートストップボタン.Text = "停止"
                Call 設定OFF()

                Me.経過.Text = "0:00:00"
                dElapsed = "00:00:00"
                dRemaining = dInterval
                ' Timer2 counts elapsed time up in dElapsed at the same rate Timer1 counts down.
                Me.Timer1.Interval = 1000
                Me.Timer1.Enabled = True
                Me.Timer2.Interval = 1000
                Me.Timer2.Enabled = True

            Case "停止"

                ' Pausing silences any alarm media and freezes both counters; 再開 re-enables them
                ' without reloading dRemaining.
                Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
                Me.Timer1.Enabled = False
                Me.Timer2.Enabled = False

                Me.スタートストップボタン.Text = "再開"

            Case "再開"

                Me.Timer1.Enabled = True
                Me.Timer2.Enabled = True
                Me.スタートストップボタン.Text = "停止"

        End Select
    End Sub
    Private Sub 最前面に表示ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 最前面に表示ToolStripMenuItem1.Click
        ' Toggles the form's always-on-top mode and keeps the menu check mark matching it.
        If Not Me.最前面に表示ToolStripMenuItem1.Checked Then
            Me.TopMost = True
            Me.最前面に表示ToolStripMenuItem1.Checked = True
        ElseIf Me.最前面に表示ToolStripMenuItem1.Checked Then
            Me.TopMost = False
            Me.最前面に表示ToolStripMenuItem1.Checked = False
        End If

    End Sub
    ''' <summary>
    ''' Adds one second per tick while a run is active, so pauses do not count as elapsed time.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        dElapsed = dElapsed.AddSeconds(1)
        Me.経過.Text = dElapsed
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Shows the current date and time each time this clock timer fires.
    ''' </summary>
    Private Sub 現在の日付用_Tick(sender As Object, e As EventArgs) Handles 現在の日付用.Tick
        現在の日付.Text = "現在の日時:" & Date.Now.ToString

    End Sub

    ''' <summary>
    ''' Locks the inputs that Timer1_Tick reads, so values cannot change in the middle of a run.
    ''' </summary>
    Private Sub 設定OFF()

        Me.NumericHour.Enabled = False
        Me.NumericMin.Enabled = False
        Me.NumericSec.Enabled = False
        Me.Numeric秒前.Enabled = False
        Me.回数設定.Enabled = False

    End Sub
    Private Sub 設定ON()

        Me.NumericHour.Enabled = True
        Me.NumericMin.Enabled = True
        Me.NumericSec.Enabled = True
        Me.Numeric秒前.Enabled = True
        Me.回数設定.Enabled = True

    End Sub

    ''' <summary>
    ''' A chosen file makes MediaFileLocate non-empty, and Timer1_Tick then plays the media instead
    ''' of the exclamation sound.
    ''' </summary>
    Private Sub 音楽参照BTN_Click(sender As Object, e As EventArgs) Handles 音楽参照BTN.Click

        Me.OpenFileDialog1.Filter = "音楽ファイル|*.wmv;*.mp3;*.wma|すべてのファイル|*.*"
        Me.OpenFileDialog1.FileName = ""
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.AxWindowsMediaPlayer1.URL = Me.OpenFileDialog1.FileName
            Me.MediaFileLocate.Text = Me.OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(sender As Object, e As EventArgs) Handles AxWindowsMediaPlayer1.Enter

    End Sub
End Class
