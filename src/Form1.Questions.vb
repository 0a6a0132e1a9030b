' Runs a listening drill in which a recorded word is played and the learner must say which of two
' related words they heard, by clicking one of two buttons or by typing the marked letters of the
' right word. Each question is a row of the two-column arrays: column 1 and column 2 hold the two
' contrasting words. NextSound picks a row and a column at random and sets the expected answer.
' Button clicks route to success or fail, and keystrokes are checked one letter at a time against
' ans_txt. success and fail update the counters, labels, score and dialogs, and block further
' answers until the stage is restarted through start_over_flg.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form1で使用する変数"

    ''' <summary>
    ''' Question table indexed by (question number, variant), where the variant is 1 or 2. file_name
    ''' holds the sound file for each variant, and the button answer is checked by comparing file
    ''' names.
    ''' </summary>
    Private file_name(,) As String
    Private spell(,) As String
    ''' <summary>
    ''' Start index and length within spell of the part the learner must type. NextSound cuts
    ''' ans_txt out of spell with these two values.
    ''' </summary>
    Private spell_mark_start(,) As Integer
    Private spell_mark_length(,) As Integer
    Private phonetic(,) As String
    Private phonetic_mark_start(,) As Integer
    Private phonetic_mark_length(,) As Integer
    Private hint(,) As String
    Private mouth_image(,) As String
    ''' <summary>
    ''' A value of 1 appends "e" to the typed answer, so the answer becomes the marked letters plus
    ''' a trailing "e".
    ''' </summary>
    Private last_e(,) As Integer
    Private mean(,) As String
    ''' <summary>
    ''' Set once a wrong answer is given on the current question and cleared again by NextSound.
    ''' </summary>
    Private failed As Boolean
    ''' <summary>
    ''' Row of the current question. It is 0 until NextSound first runs, and that is how NextSound
    ''' knows there is no previous question to save.
    ''' </summary>
    Private terget_no As Integer
    ''' <summary>
    ''' Column (1 or 2) of the current question, which picks the variant actually played.
    ''' </summary>
    Private terget_sw As Integer
    ''' <summary>
    ''' Sound of the current question. Button1 and Button2 are judged by comparing this file name
    ''' with button1_file or button2_file.
    ''' </summary>
    Private play_file As String
    Private button1_file As String
    Private button2_file As String
    ''' <summary>
    ''' Questions counted as answered in this stage. It drives the progress bar and is compared with
    ''' q_num to detect stage clear.
    ''' </summary>
    Private count As Integer
    Private time As Integer
    Private fail_count As Integer
    ''' <summary>
    ''' When 1, the answer buttons ignore clicks. success sets it on stage end or a licence block,
    ''' and fail sets it on game over.
    ''' </summary>
    Private start_over_flg As Integer
    ''' <summary>
    ''' Inclusive range of question rows that NextSound may pick from.
    ''' </summary>
    Private random_minimum As Integer
    Private random_max As Integer
    Private q_num As Integer
    ''' <summary>
    ''' The voice last chosen when neither fixed voice option is selected: 0 gives the woman's voice
    ''' and 1 gives the man's, before any swap by voice_change_flg.
    ''' </summary>
    Private voice_flip_flg As Integer
    Private text_work As String
    ''' <summary>
    ''' Set to 1 by a right-click to swap between the man's and woman's voice for exactly one
    ''' playback; PlayBackgroundSoundFile resets it to 0.
    ''' </summary>
    Private voice_change_flg As Integer
    ''' <summary>
    ''' Letters the learner must type for the current question. An empty string disables typed
    ''' answers entirely.
    ''' </summary>
    Private ans_txt As String
    Private ans_len As Integer
    ''' <summary>
    ''' Index of the next letter expected in ans_txt, and ans_len is its length. The answer is
    ''' complete when the two are equal.
    ''' </summary>
    Private ans_pos As Integer
    ''' <summary>
    ''' While True, letter keys are ignored; the KeyDown handler checks this before reading any
    ''' keystroke.
    ''' </summary>
    Private slept As Boolean
    Private stage_clear As Boolean
    ''' <summary>
    ''' One shared generator used both for picking questions and for picking a random voice.
    ''' </summary>
    Private rand_no As New Random

#End Region

#Region "Form1でのイベントプロシージャ"

    ''' <summary>
    ''' Function keys act as shortcuts for buttons, but only for buttons that are currently enabled,
    ''' except F1, which always clicks Button11. Letter keys then check the typed answer.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.F1
                Button11.PerformClick()
            Case System.Windows.Forms.Keys.F2
                If Button4.Enabled Then
                    Button4.PerformClick()
                End If
            Case System.Windows.Forms.Keys.F3
                If Button13.Enabled Then
                    Button13.PerformClick()
                End If
            Case System.Windows.Forms.Keys.F4
                If Button6.Enabled Then
                    Button6.PerformClick()
                End If
            Case System.Windows.Forms.Keys.F11
                If Button3.Enabled Then
                    Button3.PerformClick()
                End If
            Case System.Windows.Forms.Keys.F12
                If Button5.Enabled Then
                    Button5.PerformClick()
                End If
        End Select

        ' Typed answers are accepted only while a question is active (ans_txt is not empty), play
        ' is not stopped and no wait is in progress. The function keys above are handled before
        ' this check, so they still work.
        If ans_txt = "" Then Exit Sub
        If p_stop_flg = 1 Then Exit Sub
        If slept Then Exit Sub

        ' Each letter case compares the key with the expected character at ans_pos. A match
        ' advances the position and refreshes the button text, and any other letter counts as a
        ' wrong answer. The comparison is case-sensitive, so an uppercase letter in ans_txt can
        ' never be matched.
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.A
                ' Example: if ans_txt is "ae" and ans_pos is 0, pressing A moves ans_pos to 1.
                ' Pressing E then moves it to 2, which equals ans_len, so the answer is complete.
                If ans_txt.Substring(ans_pos, 1) = "a" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    ' Once the last letter is matched, sleep_min runs before correct_ans.
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.B
                If ans_txt.Substring(ans_pos, 1) = "b" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.C
                If ans_txt.Substring(ans_pos, 1) = "c" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.D
                If ans_txt.Substring(ans_pos, 1) = "d" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.E
                If ans_txt.Substring(ans_pos, 1) = "e" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.F
                If ans_txt.Substring(ans_pos, 1) = "f" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.G
                If ans_txt.Substring(ans_pos, 1) = "g" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.H
                If ans_txt.Substring(ans_pos, 1) = "h" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.I
                If ans_txt.Substring(ans_pos, 1) = "i" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.J
                If ans_txt.Substring(ans_pos, 1) = "j" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.K
                If ans_txt.Substring(ans_pos, 1) = "k" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.L
                If ans_txt.Substring(ans_pos, 1) = "l" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.M
                If ans_txt.Substring(ans_pos, 1) = "m" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.N
                If ans_txt.Substring(ans_pos, 1) = "n" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.O
                If ans_txt.Substring(ans_pos, 1) = "o" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.P
                If ans_txt.Substring(ans_pos, 1) = "p" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.Q
                If ans_txt.Substring(ans_pos, 1) = "q" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.R
                If ans_txt.Substring(ans_pos, 1) = "r" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.S
                If ans_txt.Substring(ans_pos, 1) = "s" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.T
                If ans_txt.Substring(ans_pos, 1) = "t" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.U
                If ans_txt.Substring(ans_pos, 1) = "u" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.V
                If ans_txt.Substring(ans_pos, 1) = "v" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.W
                If ans_txt.Substring(ans_pos, 1) = "w" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.X
                If ans_txt.Substring(ans_pos, 1) = "x" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.Y
                If ans_txt.Substring(ans_pos, 1) = "y" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            Case System.Windows.Forms.Keys.Z
                If ans_txt.Substring(ans_pos, 1) = "z" Then
                    ans_pos = ans_pos + 1
                    set_button_text()
                    If ans_len = ans_pos Then
                        sleep_min()
                        correct_ans()
                    End If
                Else
                    fail_ans()
                End If
            ' A question whose marked part is empty expects " ", so Space completes it; on such
            ' questions, Space is the only accepted key. Space on any other question is ignored
            ' and is not counted as a miss.
            Case System.Windows.Forms.Keys.Space
                If ans_txt.Substring(ans_pos, 1) = " " Then
                    correct_ans()
                End If
        End Select

    End Sub

#End Region

#Region "Form1のサブルーチン"

    ''' <summary>
    ''' Loads a new random question and resets the typed-answer state. It does not play the sound,
    ''' so callers must call PlayBackgroundSoundFile(play_file) afterwards.
    ''' </summary>
    Public Sub NextSound()

        ' Moves focus to the replay button (Button4).
        Button4.Focus()

        ' Before moving on, both variants of the current question are copied into the p_prev_*
        ' arrays and Button12 is enabled; the copy is skipped for the very first question.
        If terget_no <> 0 Then
            Button12.Enabled = True
            p_prev_terget_sw = terget_sw
            p_prev_file_name(1) = file_name(terget_no, 1)
            p_prev_spell(1) = spell(terget_no, 1)
            p_prev_spell_mark_start(1) = spell_mark_start(terget_no, 1)
            p_prev_spell_mark_length(1) = spell_mark_length(terget_no, 1)
            p_prev_phonetic(1) = phonetic(terget_no, 1)
            p_prev_phonetic_mark_start(1) = phonetic_mark_start(terget_no, 1)
            p_prev_phonetic_mark_length(1) = phonetic_mark_length(terget_no, 1)
            p_prev_hint(1) = hint(terget_no, 1)
            p_prev_mouth_image(1) = mouth_image(terget_no, 1)
            p_prev_last_e(1) = last_e(terget_no, 1)
            p_prev_mean(1) = mean(terget_no, 1)
            p_prev_file_name(2) = file_name(terget_no, 2)
            p_prev_spell(2) = spell(terget_no, 2)
            p_prev_spell_mark_start(2) = spell_mark_start(terget_no, 2)
            p_prev_spell_mark_length(2) = spell_mark_length(terget_no, 2)
            p_prev_phonetic(2) = phonetic(terget_no, 2)
            p_prev_phonetic_mark_start(2) = phonetic_mark_start(terget_no, 2)
            p_prev_phonetic_mark_length(2) = phonetic_mark_length(terget_no, 2)
            p_prev_hint(2) = hint(terget_no, 2)
            p_prev_mouth_image(2) = mouth_image(terget_no, 2)
            p_prev_last_e(2) = last_e(terget_no, 2)
            p_prev_mean(2) = mean(terget_no, 2)
        End If

        ' Random.Next excludes its upper bound, hence the +1 so that random_max itself can be
        ' picked. The same row may come up twice in a row.
        terget_no = rand_no.Next(random_minimum, random_max + 1)
        ' Gives either 1 or 2, so both variants are equally likely.
        terget_sw = rand_no.Next(1, 3)

        play_file = file_name(terget_no, terget_sw)

        ' Example: spell "cake" with start 1 and length 1 gives "a"; with last_e = 1 it becomes
        ' "ae" and ans_len becomes 2.
        ans_txt = spell(terget_no, terget_sw).Substring(spell_mark_start(terget_no, terget_sw), spell_mark_length(terget_no, terget_sw))
        ans_pos = 0
        ans_len = spell_mark_length(terget_no, terget_sw)
        If last_e(terget_no, terget_sw) = 1 Then
            ans_txt = ans_txt & "e"
            ans_len = ans_len + 1
        End If
        ' When nothing is marked and no "e" is added, the answer becomes a single space, which
        ' only the Space key accepts.
        If ans_len = 0 Then
            ans_txt = " "
            ans_len = 1
        End If

        ' The two answer buttons always map to variant 1 and variant 2, whichever variant is being
        ' played.
        button1_file = file_name(terget_no, 1)
        button2_file = file_name(terget_no, 2)

        failed = False

        set_button_text()

    End Sub

    ''' <summary>
    ''' Handles a correct button answer. It updates the mark and counters, then blocks unlicensed
    ''' stages, moves to the next question, or ends the stage with scoring and dialogs.
    ''' </summary>
    Public Sub success()

        Dim ClearDialog1 As ClearDialog

        Dim LIS_signal1 As New LIS_msg

        Label8.ForeColor = Color.FromArgb(0, 192, 192)
        ' A "×" still showing means this question was already missed. The decrement here cancels
        ' the increment below, so a corrected miss adds no progress and the mark is cleared
        ' instead of set to "○".
        If Label9.Text = "×" Then
            count = count - 1
            Label9.Text = ""
            Label8.Text = "選択ボタン（単語の表示ボタン）で回答してください．"
        Else
            Label9.Text = "○"
            Label8.Text = "前問は正解でした．選択ボタン（単語の表示ボタン）で本問に回答してください．"
        End If
        Label9.ForeColor = Color.Lime
        ' Example: count 4 with no miss becomes 5. count 4 after a miss goes to 3 and then back to
        ' 4.
        count = count + 1
        ProgressBar1.Value = count
        text_work = CStr(count)
        Label6.Text = text_work.PadLeft(6)

        ' Stages other than ST1 to ST4 stop here without a licence. The block stops the timers,
        ' shows the licence dialog and sets start_over_flg, so nothing else can be answered.
        If p_stage <> "ST1" And p_stage <> "ST2" And p_stage <> "ST3" And p_stage <> "ST4" And p_license_ng Then
            PlayBackgroundSignalFile("NG.wav")
            Label8.Text = "実行するためにはライセンスキーの登録が必要です．"
            Timer1.Stop()
            Timer2.Stop()
            LIS_signal1.Label2.Text = "このステージを実行するためにはライセンスキーの登録が必要です．"
            LIS_signal1.ShowDialog()
            start_over_flg = 1
            Button11.Text = "開始♪"
            Button13.Enabled = False
            Exit Sub
        End If

        ' ST3 and ST4 are limited by the counters stored in My.Settings: with a value above 3 and
        ' no licence, they are blocked in the same way.
        If ((p_stage = "ST3" And My.Settings.ST3 > 3) Or (p_stage = "ST4" And My.Settings.ST4 > 3)) And p_license_ng Then
            PlayBackgroundSignalFile("NG.wav")
            Label8.Text = "実行するためにはライセンスキーの登録が必要です．"
            Timer1.Stop()
            Timer2.Stop()
            LIS_signal1.Label2.Text = "このステージを 3 回を超えて実行するためにはライセンスキーの登録が必要です．"
            LIS_signal1.ShowDialog()
            start_over_flg = 1
            Button11.Text = "開始♪"
            Button13.Enabled = False
            Exit Sub
        End If

        ' More questions remain, so the button colours are reset, the next question is loaded and
        ' its sound is played straight away.
        If count < q_num Then
            Button1.ForeColor = Color.Black
            Button2.ForeColor = Color.Black
            Button3.ForeColor = Color.Black
            Button5.ForeColor = Color.Black
            NextSound()
            PlayBackgroundSoundFile(play_file)
            Exit Sub
        End If

        ' Stage clear: ans_txt is emptied so typing stops, the counters and timer are reset, and
        ' start_over_flg blocks the answer buttons until the stage is restarted.
        calculate_score()
        ans_txt = ""
        ans_pos = 0
        Label8.Text = "このステージはクリアです！（「閉じる」または「開始♪」をクリックしてください．）"
        count = 0
        fail_count = 0
        Timer1.Stop()
        Timer2.Stop()
        time = 0
        start_over_flg = 1
        Button11.Text = "開始♪"
        Button13.Enabled = False
        Button11.Focus()
        PlayBackgroundSignalFile("OK.wav")
        ' The score is saved to p_score_save before it may be zeroed. With the no_score setting
        ' and p_auto_option, the score is discarded instead of going to set_high_score.
        p_score_save = p_score
        stage_clear = True
        If My.Settings.no_score = "1" And p_auto_option Then
            p_score = 0
        Else
            set_high_score()
        End If
        ' Button7 is enabled by fail, so p_fail_flg records whether any miss happened during this
        ' stage.
        If Button7.Enabled Then
            p_fail_flg = True
        Else
            p_fail_flg = False
        End If

        ClearDialog1 = New ClearDialog()
        ClearDialog1.ShowDialog()

        ' The high-score label is updated only when p_score is higher than p_prev_score.
        If p_prev_score < p_score Then
            h_score.Text = CStr(p_score)
        End If

        ' Course "S" ends after the clear dialog and shows neither the final-stage dialog nor the
        ' next-stage dialog.
        If p_course = "S" Then Exit Sub

        ' On the final stage, confirming CloseTraining clears p_stop_flg and closes the form. Any
        ' other result returns focus to the start button.
        If p_stage_final Then
            PlayBackgroundSignalFile("OK_final.wav")
            Dim CloseTraining1 As New CloseTraining
            CloseTraining1.ShowDialog()
            Select Case CloseTraining1.DialogResult
                Case Windows.Forms.DialogResult.OK
                    p_stop_flg = 0
                    Me.Close()
                Case Else
                    Button11.Focus()
            End Select
        Else
            ' Otherwise GoNextStage runs only if the NextStage dialog returns OK.
            Dim NextStage1 As New NextStage
            NextStage1.ShowDialog()
            Select Case NextStage1.DialogResult
                Case Windows.Forms.DialogResult.OK
                    GoNextStage()
            End Select
            Button11.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Handles a wrong answer. The question stays in place, so the learner must still pick the
    ''' correct button to go on, and the strike count and review state are updated.
    ''' </summary>
    Public Sub fail()

        Label9.Text = "×"
        Label9.ForeColor = Color.Red
        Label8.Text = "不正解です．正解（単語の一部が緑のボタン）をクリックして次の問題へ・・・"
        Label8.ForeColor = Color.Salmon
        failed = True
        Button7.Enabled = True
        PlayBackgroundSignalFile("NG.wav")
        ' With CheckBox4 checked, misses are only counted and reviewed, and there is no limit on
        ' them.
        If CheckBox4.Checked Then
            fail_count = fail_count + 1
            set_review_terget()
            Label12.Text = CStr(fail_count)
            set_button_text()
        Else
            ' Without CheckBox4, the first and second misses each mark one more radio button as a
            ' strike indicator. The third miss ends the stage.
            Select Case fail_count
                Case 0
                    fail_count = 1
                    Label12.Text = CStr(fail_count)
                    RadioButton1.Checked = True
                    set_review_terget()
                    set_button_text()
                Case 1
                    fail_count = 2
                    Label12.Text = CStr(fail_count)
                    RadioButton1.Checked = True
                    RadioButton2.Checked = True
                    set_review_terget()
                    set_button_text()
                ' Game over: the score is calculated, typing is disabled, the timers stop and
                ' start_over_flg blocks the answer buttons. The score is then saved to
                ' p_score_save and zeroed.
                Case Else
                    fail_count = fail_count + 1
                    Label12.Text = CStr(fail_count)
                    set_review_terget()
                    set_button_text()
                    calculate_score()
                    ans_txt = ""
                    ans_pos = 0
                    PlayBackgroundSignalFile("NG_final.wav")
                    RadioButton1.Checked = True
                    RadioButton2.Checked = True
                    RadioButton3.Checked = True
                    ' fail_count can exceed 3 here if misses were counted earlier with CheckBox4
                    ' checked, which is why there is a second message.
                    If fail_count = 3 Then
                        Label8.Text = "３問不正解です．「開始♪」からやり直してください"
                    Else
                        Label8.Text = "３問以上不正解です．「開始♪」からやり直してください"
                    End If
                    Timer1.Stop()
                    Timer2.Stop()
                    start_over_flg = 1
                    Button11.Text = "開始♪"
                    Button13.Enabled = False
                    p_score_save = p_score
                    p_score = 0
                    stage_clear = False
                    If My.Settings.no_score = "1" And p_auto_option Then
                    Else
                        ' set_high_score runs after p_score has been set to 0, unless the no_score
                        ' and auto option conditions skip it.
                        set_high_score()
                    End If
                    p_fail_reason = "３問不正解！"
                    p_fail_flg = True
                    Dim FailForm1 As New FailForm
                    FailForm1.ShowDialog()
                    Button11.Focus()
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Plays a word sound from a folder chosen by voice and speed: "voice/woman" or "voice/man",
    ''' then "2X" when CheckBox1 is checked, otherwise "1X". wav has no declared type, so it is an
    ''' Object that is appended to the path.
    ''' </summary>
    Public Sub PlayBackgroundSoundFile(ByVal wav)
        Dim wav_file As String

        ' RadioButton4 picks the woman and RadioButton5 the man; voice_change_flg = 1 swaps the
        ' two. Example: RadioButton5 with the flag at 1 plays "voice/woman/...".
        If (RadioButton4.Checked And voice_change_flg = 0) Or (RadioButton5.Checked And voice_change_flg = 1) Then
            If CheckBox1.Checked Then
                wav_file = "voice/woman/2X/" & wav
            Else
                wav_file = "voice/woman/1X/" & wav
            End If
        ElseIf (RadioButton4.Checked And voice_change_flg = 1) Or (RadioButton5.Checked And voice_change_flg = 0) Then
            If CheckBox1.Checked Then
                wav_file = "voice/man/2X/" & wav
            Else
                wav_file = "voice/man/1X/" & wav
            End If
        Else
            ' With neither fixed voice selected, RadioButton7 alternates the voice on each
            ' playback; otherwise a random 0 or 1 is drawn.
            If RadioButton7.Checked Then
                If voice_flip_flg = 1 Then
                    voice_flip_flg = 0
                Else
                    voice_flip_flg = 1
                End If
            Else
                voice_flip_flg = rand_no.Next(2)
            End If
            If (voice_flip_flg = 0 And voice_change_flg = 0) Or (voice_flip_flg = 1 And voice_change_flg = 1) Then
                If CheckBox1.Checked Then
                    wav_file = "voice/woman/2X/" & wav
                Else
                    wav_file = "voice/woman/1X/" & wav
                End If
            Else
                If CheckBox1.Checked Then
                    wav_file = "voice/man/2X/" & wav
                Else
                    wav_file = "voice/man/1X/" & wav
                End If
            End If
        End If
        ' Background mode returns at once, so the form stays responsive while the sound plays.
        My.Computer.Audio.Play(wav_file, AudioPlayMode.Background)

        ' The swap applies to one playback only.
        voice_change_flg = 0
    End Sub

    ''' <summary>
    ''' Plays a feedback sound from "signal/". It is silenced completely when the no_signal setting
    ''' is "1".
    ''' </summary>
    Public Sub PlayBackgroundSignalFile(ByVal wav)
        Dim wav_file As String

        If My.Settings.no_signal = "1" Then Exit Sub
        wav_file = "signal/" & wav
        My.Computer.Audio.Play(wav_file, AudioPlayMode.Background)

    End Sub

#End Region

#Region "配置されたアイテム(ボタン等)によるイベントプロシージャ"

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        PlayBackgroundSoundFile(play_file)

    End Sub

    ''' <summary>
    ''' A right-click replays the current sound in the other voice.
    ''' </summary>
    Private Sub Button4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            voice_change_flg = 1
            PlayBackgroundSoundFile(play_file)
        End If

    End Sub

    ''' <summary>
    ''' Button1 is correct when the sound playing is variant 1. If both variants share a file name,
    ''' either button counts as correct.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If start_over_flg = 1 Then Exit Sub

        If play_file = button1_file Then
            success()
        Else
            fail()
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If start_over_flg = 1 Then Exit Sub

        If play_file = button2_file Then
            success()
        Else
            fail()
        End If

    End Sub

    ''' <summary>
    ''' Button3 and Button5 play variant 1 and variant 2 for comparison. They do not count as
    ''' answers.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        PlayBackgroundSoundFile(button1_file)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        PlayBackgroundSoundFile(button2_file)

    End Sub

    ''' <summary>
    ''' Right-clicks on Button3 and Button5 play their variant in the swapped voice.
    ''' </summary>
    Private Sub Button3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            voice_change_flg = 1
            PlayBackgroundSoundFile(button1_file)
        End If

    End Sub

    Private Sub Button5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            voice_change_flg = 1
            PlayBackgroundSoundFile(button2_file)
        End If

    End Sub

    ''' <summary>
    ''' Clears p_stop_flg and stops both timers before closing the form.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        p_stop_flg = 0
        Timer1.Stop()
        Timer2.Stop()
        Me.Close()

    End Sub


#End Region

End Class
