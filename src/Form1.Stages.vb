' Runs one training stage on the main form: it loads a stage's settings, starts and times each
' run, pauses and resumes it, and ends it when the time limit passes. FormInit chooses a
' set_val_stN routine from p_stage and leaves the form in a pre-start state. The start button then
' calls StartInit and starts both timers. Timer1_Tick counts the elapsed run time and also adds to
' the running totals kept in My.Settings. GoNextStage moves p_stage along a course and
' re-initialises the form. set_sound_inf_init sizes the 240-row word arrays, and the
' set_sound_inf_stN routines fill them. Those arrays hold the indexes that each stage's
' random_minimum..random_max range draws from.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 1 turns the time limit off and 0 turns it on. StartInit sets it from CheckBox2 when a run
    ''' starts, and CheckBox2_CheckedChanged keeps it in step with the box during a run.
    ''' </summary>
    Dim no_time_limit As Integer
    ''' <summary>
    ''' Limit for the run counter time: ProgressBar2 follows time up to this value, and a tick that
    ''' pushes time past it fails the run.
    ''' </summary>
    Dim check_time_val As Integer
    Dim w_memo As String
    ''' <summary>
    ''' w_hour, w_min and w_sec are scratch fields for splitting seconds into hours, minutes and
    ''' seconds. The status bar and the daily memo line both reuse them.
    ''' </summary>
    Dim w_hour As Long
    Dim w_min As Integer
    Dim w_sec As Integer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim FailForm1 As FailForm

        ' Time counts only while the run is not paused and no message form is open. The display
        ' code after this block runs on every tick anyway, so it shows the frozen values during a
        ' pause.
        If p_stop_flg = 0 And p_msg_opened = 0 Then
            time = time + 1
            p_sec = p_sec + 1
            ' p_sec is split into h/m/s by whole-number division. For example, 3725 gives w_hour
            ' 1, w_min (3725-3600)\60 = 2 and w_sec 3725-3600-120 = 5.
            p_min = p_sec \ 60
            w_hour = p_sec \ 3600
            w_min = CInt((p_sec - (w_hour * 3600)) \ 60)
            w_sec = CInt(p_sec - (w_hour * 3600) - (w_min * 60))
            MDIParent1.ToolStripStatusLabel1.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

            ' With training management on ("1"), each counted tick adds one unit to the current
            ' stage's total. A p_stage outside ST1..ST12 matches no Case and adds to no stage
            ' total.
            If My.Settings.TrainingMGT = "1" Then
                Select Case p_stage
                    Case "ST1"
                        My.Settings.st1_total_time = My.Settings.st1_total_time + 1
                    Case "ST2"
                        My.Settings.st2_total_time = My.Settings.st2_total_time + 1
                    Case "ST3"
                        My.Settings.st3_total_time = My.Settings.st3_total_time + 1
                    Case "ST4"
                        My.Settings.st4_total_time = My.Settings.st4_total_time + 1
                    Case "ST5"
                        My.Settings.st5_total_time = My.Settings.st5_total_time + 1
                    Case "ST6"
                        My.Settings.st6_total_time = My.Settings.st6_total_time + 1
                    Case "ST7"
                        My.Settings.st7_total_time = My.Settings.st7_total_time + 1
                    Case "ST8"
                        My.Settings.st8_total_time = My.Settings.st8_total_time + 1
                    Case "ST9"
                        My.Settings.st9_total_time = My.Settings.st9_total_time + 1
                    Case "ST10"
                        My.Settings.st10_total_time = My.Settings.st10_total_time + 1
                    Case "ST11"
                        My.Settings.st11_total_time = My.Settings.st11_total_time + 1
                    Case "ST12"
                        My.Settings.st12_total_time = My.Settings.st12_total_time + 1
                End Select

                ' On the same calendar day the tick adds to today_time. training_days is raised
                ' from 0 to 1 so the first day is counted.
                If CDate(My.Settings.today) = Date.Now.Date Then
                    My.Settings.today_time = My.Settings.today_time + 1
                    If My.Settings.training_days = 0 Then
                        My.Settings.training_days = 1
                    End If
                Else
                    ' A new day has started. If training_time is 1, the previous day's total is
                    ' prepended to the memo as one dated line, newest first. The memo line is
                    ' skipped while today still holds the literal 2010/01/01. For example,
                    ' today_time 5400 is written as 1 h 30 min 0 s.
                    If My.Settings.training_time = 1 And My.Settings.today <> "2010/01/01" Then
                        w_memo = vbCrLf & Date.Now
                        w_hour = My.Settings.today_time \ 3600
                        w_min = CInt((My.Settings.today_time - (w_hour * 3600)) \ 60)
                        w_sec = CInt(My.Settings.today_time - (w_hour * 3600) - (w_min * 60))
                        w_memo = w_memo & " " & My.Settings.today & "のトレーニング時間：" & w_hour & "時間 " & w_min & "分 " & w_sec & "秒．"
                        w_memo = w_memo & vbCrLf
                        My.Settings.memo = w_memo & My.Settings.memo
                    End If
                    ' The day counter is reset for the new date. today_time starts at 1 because
                    ' this tick already counts. training_days goes up by one and wraps back to 0
                    ' once it passes 9999.
                    My.Settings.today = Date.Now.Date
                    My.Settings.today_time = 1
                    My.Settings.training_days = My.Settings.training_days + 1
                    If My.Settings.training_days > 9999 Then
                        My.Settings.training_days = 0
                    End If
                End If

            End If

        End If

        text_work = time
        disptime.Text = text_work.PadLeft(6)

        If time <= check_time_val AndAlso no_time_limit = 0 Then
            ProgressBar2.Value = time
        End If
        ' Average time per answered question, formatted to one decimal: time 125 and count 10 show
        ' "12.5". When count is 0, the raw time is shown to avoid dividing by zero.
        If count > 0 Then
            text_work = Format(time / count, "0.0")
            AV_Time.Text = text_work.PadLeft(6)
        Else
            text_work = time
            AV_Time.Text = text_work.PadLeft(6)
        End If

        ' Time-limit failure. The bar is pinned at its maximum, both timers stop, and the score is
        ' calculated. The score is then kept in p_score_save before p_score is zeroed.
        If time > check_time_val And no_time_limit = 0 Then
            ProgressBar2.Value = check_time_val
            PlayBackgroundSignalFile("NG_final.wav")
            Label8.Text = "制限時間オーバーです．「開始♪」からやり直してください．"
            Label8.ForeColor = Color.Salmon
            Timer1.Stop()
            Timer2.Stop()
            calculate_score()

            ans_txt = ""
            ans_pos = 0
            p_score_save = p_score
            p_score = 0
            stage_clear = False

            ' The high score is saved unless no_score is "1" and an auto option is active. In that
            ' case the empty branch skips it.
            If My.Settings.no_score = "1" And p_auto_option = True Then
            Else
                Call set_high_score()
            End If
            p_fail_reason = "制限時間オーバー！"
            ' Button7 being enabled at this moment decides p_fail_flg, which FailForm is shown
            ' with.
            If Button7.Enabled = True Then
                p_fail_flg = True
            Else
                p_fail_flg = False
            End If
            FailForm1 = New FailForm
            FailForm1.ShowDialog()

            ' After the modal fail dialog closes, the form is set up for a fresh start:
            ' start_over_flg is set, the start button is relabelled, and pause is disabled.
            start_over_flg = 1
            Button11.Text = "開始♪"
            Button13.Enabled = False

        End If

    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim MSGform As LIS_msg
        MSGform = New LIS_msg
        Call StartInit()
        Timer1.Start()
        ' Timer2's interval comes from p_op_answer_time. Both timers run from the same click, but
        ' pausing stops only Timer1's counting.
        Timer2.Interval = p_op_answer_time
        Timer2.Start()
        p_prev_opened = 0
        p_msg_opened = 0
        p_review_opened = 0
        p_prev_score = h_score.Text
        p_stop_flg = 0
        ' Without a license (p_license_ng), ST3 and ST4 keep a persistent run counter. While the
        ' counter is below 3, a notice shows 3 - count runs left; the counter then goes up. For
        ' example, ST3 = 1 shows "2 left, 1 done" and stores 2. At 3 there is no notice and the
        ' counter becomes 4, after which this block does nothing.
        If (p_stage = "ST3" Or p_stage = "ST4") And p_license_ng = True Then
            If p_stage = "ST3" And My.Settings.ST3 < 4 And p_license_ng = True Then
                If My.Settings.ST3 < 3 Then
                    PlayBackgroundSignalFile("NG.wav")
                    MSGform.Label2.Text = "このステージは今回を含め，あと " & 3 - My.Settings.ST3 & " 回だけ実行できます．（ " & My.Settings.ST3 & " 回実行済み．）"
                    MSGform.Label3.Text = "それを超えて実行するためにはライセンスキーの登録が必要です．"
                    MSGform.ShowDialog()

                End If
                My.Settings.ST3 = My.Settings.ST3 + 1
            ElseIf p_stage = "ST4" And My.Settings.ST4 < 4 And p_license_ng = True Then
                If My.Settings.ST4 < 3 Then
                    PlayBackgroundSignalFile("NG.wav")
                    MSGform.Label2.Text = "このステージは今回を含め，あと " & 3 - My.Settings.ST4 & " 回だけ実行できます．（ " & My.Settings.ST4 & " 回実行済み．）"
                    MSGform.Label3.Text = "それを超えて実行するためにはライセンスキーの登録が必要です．"
                    MSGform.ShowDialog()
                End If
                My.Settings.ST4 = My.Settings.ST4 + 1

            End If
        End If
        ' Picks the first question and plays it, after StartInit has cleared the run state.
        Call NextSound()
        Call PlayBackgroundSoundFile(play_file)
    End Sub
    ''' <summary>
    ''' Each set_val_stN routine sets the stage labels and the question count. Label2's denominator
    ''' matches q_num. It also sets the index range the questions are drawn from and loads the
    ''' stored high score and target. The ranges split the 1..239 word table: consonants are ST1
    ''' 1-30, ST2 31-62, ST5 63-103 and ST6 104-131; vowels are ST4 132-157, ST3 158-183 and ST7
    ''' 184-239.
    ''' </summary>
    Public Sub set_val_st1()
        Label5.Text = "ステージ１"
        Label1.Text = "子音（ch/j 等の無声音／有声音）"
        Label2.Text = "/15"
        random_minimum = 1
        random_max = 30
        q_num = 15
        h_score.Text = My.Settings.hs1
        p_prev_score = CInt(h_score.Text)

        p_target_score = My.Settings.st1_target
    End Sub
    Public Sub set_val_st2()
        Label5.Text = "ステージ２"
        Label1.Text = "子音（f,b,m 等の唇に注意する音）"
        Label2.Text = "/30"
        random_minimum = 31
        random_max = 62
        q_num = 30
        h_score.Text = My.Settings.hs2
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st2_target
    End Sub
    Public Sub set_val_st3()
        Label5.Text = "ステージ３"
        Label1.Text = "長母音(アルファベット読み)主体"
        Label2.Text = "/30"
        random_minimum = 158
        random_max = 183
        q_num = 30
        h_score.Text = My.Settings.hs3
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st3_target
    End Sub
    Public Sub set_val_st4()
        Label5.Text = "ステージ４"
        Label1.Text = "短母音"
        Label2.Text = "/40"
        random_minimum = 132
        random_max = 157
        q_num = 40
        h_score.Text = My.Settings.hs4
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st4_target
    End Sub
    Public Sub set_val_st5()
        Label5.Text = "ステージ５"
        Label1.Text = "子音（l,r,th 等の舌に注意する音）"
        Label2.Text = "/40"
        random_minimum = 63
        random_max = 103
        q_num = 40
        h_score.Text = My.Settings.hs5
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st5_target
    End Sub
    Public Sub set_val_st6()
        Label5.Text = "ステージ６"
        Label1.Text = "子音（cl,cr 等の混合音）"
        Label2.Text = "/40"
        random_minimum = 104
        random_max = 131
        q_num = 40
        h_score.Text = My.Settings.hs6
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st6_target
    End Sub
    Public Sub set_val_st7()
        Label5.Text = "ステージ７"
        Label1.Text = "その他母音（混合音等）主体"
        Label2.Text = "/50"
        random_minimum = 184
        random_max = 239
        q_num = 50
        h_score.Text = My.Settings.hs7
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st7_target
    End Sub
    ''' <summary>
    ''' ST8 and ST10 both cover every consonant (1-131) and differ only in question count, 60
    ''' against 90.
    ''' </summary>
    Public Sub set_val_st8()
        Label5.Text = "ステージ８"
        Label1.Text = "子音総合"
        Label2.Text = "/60"
        random_minimum = 1
        random_max = 131
        q_num = 60
        h_score.Text = My.Settings.hs8
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st8_target
    End Sub
    ''' <summary>
    ''' ST9 and ST11 both cover every vowel (132-239), with 60 and 90 questions.
    ''' </summary>
    Public Sub set_val_st9()
        Label5.Text = "ステージ９"
        Label1.Text = "母音総合"
        Label2.Text = "/60"
        random_minimum = 132
        random_max = 239
        q_num = 60
        h_score.Text = My.Settings.hs9
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st9_target
    End Sub
    Public Sub set_val_st10()
        Label5.Text = "ステージ１０"
        Label1.Text = "子音総合"
        Label2.Text = "/90"
        random_minimum = 1
        random_max = 131
        q_num = 90
        h_score.Text = My.Settings.hs10
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st10_target
    End Sub
    Public Sub set_val_st11()
        Label5.Text = "ステージ１１"
        Label1.Text = "母音総合"
        Label2.Text = "/90"
        random_minimum = 132
        random_max = 239
        q_num = 90
        h_score.Text = My.Settings.hs11
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st11_target
    End Sub
    ''' <summary>
    ''' The combined stage draws from the whole table, 1-239, with 120 questions.
    ''' </summary>
    Public Sub set_val_st12()
        Label5.Text = "総合ステージ"
        Label1.Text = "子音＆母音"
        Label2.Text = "/120"
        random_minimum = 1
        random_max = 239
        q_num = 120
        h_score.Text = My.Settings.hs12
        p_prev_score = CInt(h_score.Text)
        p_target_score = My.Settings.st12_target
    End Sub
    ''' <summary>
    ''' A p_stage with no matching Case leaves the previous stage's range, count and labels in
    ''' place, while the counters below are still reset.
    ''' </summary>
    Public Sub FormInit()
        Select Case p_stage
            Case "ST1"
                Call set_val_st1()
            Case "ST2"
                Call set_val_st2()
            Case "ST3"
                Call set_val_st3()
            Case "ST4"
                Call set_val_st4()
            Case "ST5"
                Call set_val_st5()
            Case "ST6"
                Call set_val_st6()
            Case "ST7"
                Call set_val_st7()
            Case "ST8"
                Call set_val_st8()
            Case "ST9"
                Call set_val_st9()
            Case "ST10"
                Call set_val_st10()
            Case "ST11"
                Call set_val_st11()
            Case "ST12"
                Call set_val_st12()
        End Select
        ' ProgressBar1's Maximum and Step are both q_num, so the bar's scale matches the stage's
        ' question count.
        ProgressBar1.Maximum = q_num
        ProgressBar1.Step = q_num
        count = 0
        fail_count = 0
        time = 0
        disptime.Text = "     0"
        ' Only Button6 and the start button stay enabled, so answering is impossible until the
        ' start button runs StartInit.
        Button4.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = True
        Button11.Enabled = True
        Button11.Text = "開始♪"
        Button13.Enabled = False
        Button3.Text = ""
        Button5.Text = ""
        RichTextBox1.Text = ""
        RichTextBox2.Text = ""
        Button3.Image = Nothing
        Button5.Image = Nothing
        ans_txt = ""
        ans_pos = 0
        slept = False
        Label8.Text = "「開始♪」をクリックしてトレーニングをスタートしてください．"
        Label8.ForeColor = Color.FromArgb(0, 192, 192)
    End Sub
    ''' <summary>
    ''' Resets the state of a single run: counters, progress bars, the radio choices and the answer
    ''' buttons. It also clears the review list, with p_review_file_name resized to 34 x 3. It reads
    ''' the time-limit and auto-option check boxes once, for the whole run.
    ''' </summary>
    Public Sub StartInit()
        Label9.Text = ""
        time = 0
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        count = 0
        text_work = count
        Label6.Text = text_work.PadLeft(6)
        start_over_flg = 0
        ProgressBar1.Value = 0
        ProgressBar2.Value = 0
        fail_count = 0
        Label12.Text = fail_count
        If CheckBox2.Checked = True Then
            no_time_limit = 1
        Else
            no_time_limit = 0
        End If
        Label8.Text = ""
        Label8.Text = "選択ボタン（単語の表示ボタン）で回答してください．"
        Label8.ForeColor = Color.FromArgb(0, 192, 192)
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button5.Enabled = True
        Button1.ForeColor = Color.Black
        Button2.ForeColor = Color.Black
        Button3.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button4.Enabled = True
        Button11.Text = "やり直し♪"
        Button13.Text = "一旦停止"
        p_stop_flg = 0
        Button13.Enabled = True
        Button12.Enabled = False
        Button7.Enabled = False
        terget_no = 0
        failed = False
        ' ReDim without Preserve discards every earlier review entry.
        ReDim p_review_file_name(33, 2)
        voice_change_flg = 0
        If CheckBox3.Checked = True Or CheckBox5.Checked = True Then
            p_auto_option = True
        Else
            p_auto_option = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles the pause state. p_stop_flg = 1 stops Timer1 from counting and disables the answer
    ''' buttons. Resuming re-enables them and replays the current play_file.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If p_stop_flg = 0 Then
            p_stop_flg = 1
            Button13.Text = "再開♪"
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
        Else
            p_stop_flg = 0
            Button13.Text = "一旦停止"
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Call PlayBackgroundSoundFile(play_file)
        End If
    End Sub
    ''' <summary>
    ''' Moves p_stage one step along the course in p_course. "H" goes through ST1..ST12 in order,
    ''' "C" through the consonant stages 1, 2, 5, 6, 8, 10, and "V" through the vowel stages 3, 4,
    ''' 7, 9, 11. Reaching the last stage of a course sets p_stage_final.
    ''' </summary>
    Private Sub GoNextStage()

        Select Case p_course
            Case "H"

                Select Case p_stage
                    Case "ST1"
                        p_stage = "ST2"
                    Case "ST2"
                        p_stage = "ST3"
                    Case "ST3"
                        p_stage = "ST4"
                    Case "ST4"
                        p_stage = "ST5"
                    Case "ST5"
                        p_stage = "ST6"
                    Case "ST6"
                        p_stage = "ST7"
                    Case "ST7"
                        p_stage = "ST8"
                    Case "ST8"
                        p_stage = "ST9"
                    Case "ST9"
                        p_stage = "ST10"
                    Case "ST10"
                        p_stage = "ST11"
                    Case "ST11"
                        p_stage = "ST12"
                        p_stage_final = True
                End Select
            Case "C"
                Select Case p_stage
                    Case "ST1"
                        p_stage = "ST2"
                    Case "ST2"
                        p_stage = "ST5"
                    Case "ST5"
                        p_stage = "ST6"
                    Case "ST6"
                        p_stage = "ST8"
                    Case "ST8"
                        p_stage = "ST10"
                        p_stage_final = True
                End Select
            Case "V"

                Select Case p_stage
                    Case "ST3"
                        p_stage = "ST4"
                    Case "ST4"
                        p_stage = "ST7"
                    Case "ST7"
                        p_stage = "ST9"
                    Case "ST9"
                        p_stage = "ST11"
                        p_stage_final = True
                End Select
        End Select

        ' FormInit runs after StartInit, so its settings win. The answer buttons end up disabled
        ' and the start button reads "開始♪" again, which leaves the next stage waiting for a start
        ' click. A stage that has no successor in the course is simply re-initialised unchanged.
        StartInit()
        FormInit()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            no_time_limit = 1
        Else
            no_time_limit = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills the word tables stage by stage in index order: 1, 2, 5, 6 (consonants 1-131), then 4,
    ''' 3, 7 (vowels 132-239). set_sound_inf_init must run first because it creates the arrays.
    ''' </summary>
    Public Sub set_sound_inf()
        set_sound_inf_init()
        Call set_sound_inf_st1()
        Call set_sound_inf_st2()
        Call set_sound_inf_st5()
        Call set_sound_inf_st6()
        Call set_sound_inf_st4()
        Call set_sound_inf_st3()
        Call set_sound_inf_st7()
    End Sub
    ''' <summary>
    ''' Each table gets rows 0..239 and columns 0..2, so index 239, the top of every stage range, is
    ''' valid. ReDim here clears any earlier contents.
    ''' </summary>
    Public Sub set_sound_inf_init()
        ReDim file_name(239, 2)
        ReDim spell(239, 2)
        ReDim spell_mark_start(239, 2)
        ReDim spell_mark_length(239, 2)
        ReDim phonetic(239, 2)
        ReDim phonetic_mark_start(239, 2)
        ReDim phonetic_mark_length(239, 2)
        ReDim hint(239, 2)
        ReDim mouth_image(239, 2)
        ReDim last_e(239, 2)
        ReDim mean(239, 2)

    End Sub


End Class
