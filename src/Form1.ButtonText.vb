' Renders the two answer choices for entry terget_no into RichTextBox1 and RichTextBox2 and keeps
' them in step with the option check boxes, which redraw them only while terget_no is nonzero.
' set_button_text writes each spelling, optionally followed by a bracketed phonetic string. It
' then colours or masks the marked spans and calls set_blue_left_button and set_blue_right_button
' to show the typed prefix in blue. Button1 and Button2 stand for the two choices: correct_ans
' presses the one whose file equals play_file, fail_ans presses the other, and Timer2 calls
' correct_ans while CheckBox5 is checked and the p_prev_opened, p_review_opened, p_stop_flg and
' p_msg_opened flags are all 0. Button12 and Button7 open modal dialogs, clicking Button13 before
' and after when p_stop_flg is 0. log_h_score puts a Japanese summary of the score and options at
' the front of My.Settings.memo.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Length of the spelling in the box being drawn, reused for each box in turn; it shifts
    ''' phonetic mark offsets past the spelling and the two-character " [" separator.
    ''' </summary>
    Dim spell_leng As Integer
    '変数の宣言
    Dim w_stage As String
    ''' <summary>
    ''' Chooses the personal-best message in log_h_score over the clear or end messages.
    ''' </summary>
    Dim high_flg As Boolean
    ''' <summary>
    ''' Font given to the characters that replace "@" and "#" in set_button_text.
    ''' </summary>
    Dim mark_font As New Font("Lucida Sans Unicode", 16, FontStyle.Bold)

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' p_prev_opened is set to 1 before the dialog opens, so Timer2 stops calling correct_ans
        ' while it is open.
        Dim sform As New previous
        p_prev_opened = 1
        If p_stop_flg = 0 Then
            Button13.PerformClick()
            sform.ShowDialog()
            Button13.PerformClick()
        Else
            sform.ShowDialog()
        End If
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' VB's And evaluates every operand. All five conditions must hold for autoplay to answer
        ' on this tick.
        If CheckBox5.Checked = True And p_prev_opened = 0 And p_review_opened = 0 And p_stop_flg = 0 And p_msg_opened = 0 Then
            correct_ans()
        End If

    End Sub

    Private Sub RichTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.Click

        ' A click on the text forwards to Button1, so the word area acts as that choice.
        Button1.PerformClick()

    End Sub

    Private Sub RichTextBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox1.MouseDown

        ' Only a right-click on an enabled choice shows the meaning popup. The form must have an
        ' MdiParent, because the popup's position is the parent offset plus this form's offset
        ' plus fixed 22 and 204 pixels.
        If Not Button1.Enabled Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Right Then
            p_mean = mean(terget_no, 1)
            Dim mForm As New xmsg
            mForm.Left = Me.MdiParent.Left + Me.Left + 22
            mForm.Top = Me.MdiParent.Top + Me.Top + 204
            mForm.ShowDialog()
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
            mForm.Dispose()
        End If
    End Sub

    Private Sub RichTextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox2.Click

        Button2.PerformClick()

    End Sub

    Private Sub RichTextBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox2.MouseDown

        ' Mirrors RichTextBox1_MouseDown for the second choice, placing the popup 250 pixels from
        ' the left instead of 22.
        If Not Button2.Enabled Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Right Then
            p_mean = mean(terget_no, 2)
            Dim mForm As New xmsg
            mForm.Left = Me.MdiParent.Left + Me.Left + 250
            mForm.Top = Me.MdiParent.Top + Me.Top + 204
            mForm.ShowDialog()
            mForm.Dispose()
        End If

    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        ' Skipped while terget_no is 0, because set_button_text indexes every array by terget_no.
        If terget_no <> 0 Then
            set_button_text()
        End If
    End Sub

    ''' <summary>
    ''' Each box is drawn in this order: text, reset to black, optional underscore mask, mark
    ''' colour, phonetic mark colour, final-letter handling, centring, glyph substitution, blue
    ''' typed prefix. Steps that replace text keep the same length, so the stored offsets stay
    ''' valid. Example: spell "make" and phonetic "meik" give "make [meik]", which is 4+4+3 = 11
    ''' characters.
    ''' </summary>
    Public Sub set_button_text()

        RichTextBox1.Text = ""
        RichTextBox2.Text = ""
        If CheckBox6.Checked Then
            ' Captured before any masking; the underscore replacements keep the length unchanged
            ' anyway.
            spell_leng = spell(terget_no, 1).Length
            RichTextBox1.Text = spell(terget_no, 1) & " [" & phonetic(terget_no, 1) & "]"
            RichTextBox1.SelectionStart = 0
            ' The +3 covers the " [" and "]" that surround the phonetic string, so the whole text
            ' is reset to black.
            RichTextBox1.SelectionLength = spell(terget_no, 1).Length + phonetic(terget_no, 1).Length + 3
            RichTextBox1.SelectionColor = Color.Black

            RichTextBox1.SelectionStart = spell_mark_start(terget_no, 1)
            RichTextBox1.SelectionLength = spell_mark_length(terget_no, 1)
            ' With CheckBox8 checked and CheckBox5 not checked, the marked span is replaced by
            ' underscores of the same length. text_work holds five underscores, so a mark length
            ' above 5 makes Substring throw.
            If CheckBox8.Checked And Not CheckBox5.Checked And spell_mark_length(terget_no, 1) <> 0 Then
                RichTextBox1.SelectionStart = spell_mark_start(terget_no, 1)
                RichTextBox1.SelectionLength = spell_mark_length(terget_no, 1)
                text_work = "_____"
                RichTextBox1.SelectedText = text_work.Substring(0, spell_mark_length(terget_no, 1))
            End If
            ' Assigning SelectedText leaves an empty selection after the inserted text, so the
            ' span is selected again before it is coloured.
            RichTextBox1.SelectionStart = spell_mark_start(terget_no, 1)
            RichTextBox1.SelectionLength = spell_mark_length(terget_no, 1)
            ' The mark turns Lime only when answers are revealed (CheckBox3, CheckBox5 or failed)
            ' and this box is the correct choice, since play_file equals button1_file. Otherwise
            ' it is LightSalmon.
            If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button1_file Then
                RichTextBox1.SelectionColor = Color.Lime
            Else
                RichTextBox1.SelectionColor = Color.LightSalmon
            End If

            ' Phonetic offsets are relative to the phonetic string. Example: phonetic_mark_start 1
            ' with "make" gives 1+4+2 = 7, the "e" inside "[meik]".
            RichTextBox1.SelectionStart = phonetic_mark_start(terget_no, 1) + spell_leng + 2
            RichTextBox1.SelectionLength = phonetic_mark_length(terget_no, 1)
            If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button1_file Then
                RichTextBox1.SelectionColor = Color.Lime
            Else
                RichTextBox1.SelectionColor = Color.LightSalmon
            End If

            ' When last_e is 1, the final letter of the spelling is masked and coloured the same
            ' way as the mark.
            If last_e(terget_no, 1) = 1 Then
                If CheckBox8.Checked And Not CheckBox5.Checked Then
                    RichTextBox1.SelectionStart = spell(terget_no, 1).Length - 1
                    RichTextBox1.SelectionLength = 1
                    RichTextBox1.SelectedText = "_"
                End If
                RichTextBox1.SelectionStart = spell(terget_no, 1).Length - 1
                RichTextBox1.SelectionLength = 1
                If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button1_file Then
                    RichTextBox1.SelectionColor = Color.Lime
                Else
                    RichTextBox1.SelectionColor = Color.LightSalmon
                End If
            End If
            ' Alignment applies to the paragraph holding the selection; the text is one line, so
            ' the whole box is centred.
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
            RichTextBox1.SelectionStart = 0
            RichTextBox1.SelectionLength = 0
            ' Find selects only the first "@", if there is one, and that single character is
            ' replaced by "ɑ" in mark_font; any later "@" is left as it is.
            If RichTextBox1.Find("@", RichTextBoxFinds.None) > -1 Then
                RichTextBox1.SelectionFont = mark_font
                RichTextBox1.SelectedText = "ɑ"
            End If
            If RichTextBox1.Find("#", RichTextBoxFinds.None) > -1 Then
                RichTextBox1.SelectionFont = mark_font
                RichTextBox1.SelectedText = "g"
            End If

            ' Runs after the mark colouring so that blue overrides Lime or LightSalmon on the
            ' typed prefix.
            set_blue_left_button()

            ' Box 2 repeats the same sequence with its own spelling, so spell_leng is recomputed
            ' for the phonetic offset.
            spell_leng = spell(terget_no, 2).Length
            RichTextBox2.Text = spell(terget_no, 2) & " [" & phonetic(terget_no, 2) & "]"
            RichTextBox2.SelectionStart = 0
            RichTextBox2.SelectionLength = spell(terget_no, 2).Length + phonetic(terget_no, 2).Length + 3
            RichTextBox2.SelectionColor = Color.Black

            RichTextBox2.SelectionStart = spell_mark_start(terget_no, 2)
            RichTextBox2.SelectionLength = spell_mark_length(terget_no, 2)
            If CheckBox8.Checked And Not CheckBox5.Checked And spell_mark_length(terget_no, 2) <> 0 Then
                RichTextBox2.SelectionStart = spell_mark_start(terget_no, 2)
                RichTextBox2.SelectionLength = spell_mark_length(terget_no, 2)
                text_work = "_____"
                RichTextBox2.SelectedText = text_work.Substring(0, spell_mark_length(terget_no, 2))
            End If
            RichTextBox2.SelectionStart = spell_mark_start(terget_no, 2)
            RichTextBox2.SelectionLength = spell_mark_length(terget_no, 2)
            If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button2_file Then
                RichTextBox2.SelectionColor = Color.Lime
            Else
                RichTextBox2.SelectionColor = Color.LightSalmon
            End If

            RichTextBox2.SelectionStart = phonetic_mark_start(terget_no, 2) + spell_leng + 2
            RichTextBox2.SelectionLength = phonetic_mark_length(terget_no, 2)
            If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button2_file Then
                RichTextBox2.SelectionColor = Color.Lime
            Else
                RichTextBox2.SelectionColor = Color.LightSalmon
            End If

            If last_e(terget_no, 2) = 1 Then
                If CheckBox8.Checked And Not CheckBox5.Checked Then
                    RichTextBox2.SelectionStart = spell(terget_no, 2).Length - 1
                    RichTextBox2.SelectionLength = 1
                    RichTextBox2.SelectedText = "_"
                End If
                RichTextBox2.SelectionStart = spell(terget_no, 2).Length - 1
                RichTextBox2.SelectionLength = 1
                If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button2_file Then
                    RichTextBox2.SelectionColor = Color.Lime
                Else
                    RichTextBox2.SelectionColor = Color.LightSalmon
                End If
            End If
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Center
            RichTextBox2.SelectionStart = 0
            RichTextBox2.SelectionLength = 0
            If RichTextBox2.Find("@", RichTextBoxFinds.None) > -1 Then
                RichTextBox2.SelectionFont = mark_font
                RichTextBox2.SelectedText = "ɑ"
            End If
            If RichTextBox2.Find("#", RichTextBoxFinds.None) > -1 Then
                RichTextBox2.SelectionFont = mark_font
                RichTextBox2.SelectedText = "g"
            End If

            set_blue_right_button()

        Else
            ' Without phonetics each box holds only the spelling, so there is no phonetic
            ' colouring and no "@" or "#" substitution. Centring comes after the blue prefix here.
            RichTextBox1.Text = spell(terget_no, 1)
            RichTextBox1.SelectionStart = 0
            RichTextBox1.SelectionLength = spell(terget_no, 1).Length
            RichTextBox1.SelectionColor = Color.Black
            If CheckBox8.Checked And Not CheckBox5.Checked And spell_mark_length(terget_no, 1) <> 0 Then
                RichTextBox1.SelectionStart = spell_mark_start(terget_no, 1)
                RichTextBox1.SelectionLength = spell_mark_length(terget_no, 1)
                text_work = "_____"
                RichTextBox1.SelectedText = text_work.Substring(0, spell_mark_length(terget_no, 1))
            End If
            RichTextBox1.SelectionStart = spell_mark_start(terget_no, 1)
            RichTextBox1.SelectionLength = spell_mark_length(terget_no, 1)
            If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button1_file Then
                RichTextBox1.SelectionColor = Color.Lime
            Else
                RichTextBox1.SelectionColor = Color.LightSalmon
            End If
            If last_e(terget_no, 1) = 1 Then
                If CheckBox8.Checked And Not CheckBox5.Checked Then
                    RichTextBox1.SelectionStart = spell(terget_no, 1).Length - 1
                    RichTextBox1.SelectionLength = 1
                    RichTextBox1.SelectedText = "_"
                End If
                RichTextBox1.SelectionStart = spell(terget_no, 1).Length - 1
                RichTextBox1.SelectionLength = 1
                If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button1_file Then
                    RichTextBox1.SelectionColor = Color.Lime
                Else
                    RichTextBox1.SelectionColor = Color.LightSalmon
                End If

            End If

            set_blue_left_button()
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

            RichTextBox2.Text = spell(terget_no, 2)
            RichTextBox2.SelectionStart = 0
            RichTextBox2.SelectionLength = spell(terget_no, 2).Length
            RichTextBox2.SelectionColor = Color.Black

            If CheckBox8.Checked And Not CheckBox5.Checked And spell_mark_length(terget_no, 2) <> 0 Then
                RichTextBox2.SelectionStart = spell_mark_start(terget_no, 2)
                RichTextBox2.SelectionLength = spell_mark_length(terget_no, 2)
                text_work = "_____"
                RichTextBox2.SelectedText = text_work.Substring(0, spell_mark_length(terget_no, 2))
            End If
            RichTextBox2.SelectionStart = spell_mark_start(terget_no, 2)
            RichTextBox2.SelectionLength = spell_mark_length(terget_no, 2)
            If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button2_file Then
                RichTextBox2.SelectionColor = Color.Lime
            Else
                RichTextBox2.SelectionColor = Color.LightSalmon
            End If
            If last_e(terget_no, 2) = 1 Then
                If CheckBox8.Checked And Not CheckBox5.Checked Then
                    RichTextBox2.SelectionStart = spell(terget_no, 2).Length - 1
                    RichTextBox2.SelectionLength = 1
                    RichTextBox2.SelectedText = "_"
                End If
                RichTextBox2.SelectionStart = spell(terget_no, 2).Length - 1
                RichTextBox2.SelectionLength = 1
                If (CheckBox3.Checked Or CheckBox5.Checked Or failed) And play_file = button2_file Then
                    RichTextBox2.SelectionColor = Color.Lime
                Else
                    RichTextBox2.SelectionColor = Color.LightSalmon
                End If

            End If

            set_blue_right_button()
            RichTextBox2.SelectionAlignment = HorizontalAlignment.Center
        End If

        ' Images from Image.FromFile keep their file open until disposed, so the old ones are
        ' released before they are replaced.
        If Not Button3.Image Is Nothing Then Button3.Image.Dispose()
        If Not Button5.Image Is Nothing Then Button5.Image.Dispose()
        Button3.Image = Nothing
        Button5.Image = Nothing
        ' With CheckBox7 checked, each sound button shows its hint plus "♪" and, when a name is
        ' given, an image loaded from the relative "image/" folder. An empty name leaves the
        ' button without an image.
        If CheckBox7.Checked Then
            Button3.Text = hint(terget_no, 1) + "♪"
            Button5.Text = hint(terget_no, 2) + "♪"
            If mouth_image(terget_no, 1) <> "" Then
                Button3.Image = Image.FromFile("image/" & mouth_image(terget_no, 1))
            End If
            If mouth_image(terget_no, 2) <> "" Then
                Button5.Image = Image.FromFile("image/" & mouth_image(terget_no, 2))
            End If
        Else
            Button3.Text = "♪"
            Button5.Text = "♪"
        End If
        ' Moves focus away from the rich text boxes once drawing is done.
        Button4.Focus()
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If terget_no <> 0 Then
            set_button_text()
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        ' p_auto_option records that this option changed; the boxes are redrawn because colouring
        ' depends on CheckBox3.
        p_auto_option = True
        If terget_no <> 0 Then
            set_button_text()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same pattern as Button12, with ReviewForm and p_review_opened, which also keeps Timer2
        ' from answering while the dialog is open.
        Dim sform As New ReviewForm
        p_review_opened = 1
        If p_stop_flg = 0 Then
            Button13.PerformClick()
            sform.ShowDialog()
            Button13.PerformClick()
        Else
            sform.ShowDialog()
        End If
    End Sub

    '[Sleep]内部で使用
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    ''' <summary>
    ''' Logs only when score_log or score_all_log is 1. A personal best is logged under either
    ''' setting, while a plain clear or end needs score_all_log. Entries go at the front of memo, so
    ''' the newest comes first.
    ''' </summary>
    Public Sub log_h_score()

        If My.Settings.score_log = 1 Or My.Settings.score_all_log = 1 Then
            If high_flg = True Then
                w_memo = vbCrLf & Date.Now & " ステージ" & w_stage & "の自己ベストを更新しました．"
            Else
                ' With only score_log set and no new best, nothing is written.
                If My.Settings.score_all_log <> 1 Then Exit Sub
                If stage_clear Then
                    w_memo = vbCrLf & Date.Now & " ステージ" & w_stage & "をクリアしました．"
                Else
                    w_memo = vbCrLf & Date.Now & " ステージ" & w_stage & "を終了しました．"
                End If
            End If

            w_memo = w_memo & "スコア：" & p_score
            ' Time comes from disptime's text and the wrong-answer count from Label12's text;
            ' score and correct count come from p_score and p_correct.
            w_memo = w_memo & ", 時間：" & disptime.Text.Trim & "秒，正解：" & p_correct & "，不正解：" & Label12.Text & "．" & vbCrLf
            w_memo = w_memo & "オプション："
            If RadioButton4.Checked = True Then w_memo = w_memo & "女性"
            If RadioButton5.Checked = True Then w_memo = w_memo & "男性"
            If RadioButton6.Checked = True Then w_memo = w_memo & "ランダム"
            If RadioButton7.Checked = True Then w_memo = w_memo & "交互"
            If CheckBox1.Checked = True Then w_memo = w_memo & "，倍速"
            If CheckBox6.Checked = True Then w_memo = w_memo & "，発音記号"
            If CheckBox7.Checked = True Then w_memo = w_memo & "，ヒント"
            If CheckBox8.Checked = True Then w_memo = w_memo & "，タイプ専用モード"
            If CheckBox2.Checked = True Then w_memo = w_memo & "，時間制限なし"
            If CheckBox4.Checked = True Then w_memo = w_memo & "，不正解制限なし"
            If CheckBox3.Checked = True Then w_memo = w_memo & "，正解表示"
            If CheckBox5.Checked = True Then w_memo = w_memo & "，オートプレイ"
            w_memo = w_memo & "．" & vbCrLf
            ' Each entry begins with a line break, so entries put at the front stay on separate
            ' lines.
            My.Settings.memo = w_memo & My.Settings.memo
        End If
    End Sub

    ''' <summary>
    ''' If play_file matches neither button file, no button is pressed.
    ''' </summary>
    Public Sub correct_ans()

        Select Case play_file
            Case Is = button1_file
                Button1.PerformClick()
            Case Is = button2_file
                Button2.PerformClick()
        End Select
    End Sub


    ''' <summary>
    ''' Presses the choice that does not match play_file; if neither matches, nothing happens.
    ''' </summary>
    Public Sub fail_ans()
        Select Case play_file
            Case Is = button1_file
                Button2.PerformClick()
            Case Is = button2_file
                Button1.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' slept stays True while pending messages are pumped and the UI thread then blocks for 100 ms.
    ''' Handlers that run inside DoEvents can see the flag.
    ''' </summary>
    Public Sub sleep_min()
        slept = True
        My.Application.DoEvents()
        Sleep(100)

        slept = False

    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If terget_no <> 0 Then
            set_button_text()
        End If
    End Sub

    ''' <summary>
    ''' For each i below both ans_pos and the mark length, the first i+1 characters of the marked
    ''' span are compared with the first i+1 typed characters in ans_txt. On a match the span prefix
    ''' is rewritten with the real letters, undoing underscores, and coloured blue. A mismatch also
    ''' fails every longer prefix. Example: mark "ea" at 1 in "read" with ans_txt "e" and ans_pos 1
    ''' reveals index 1 only. ans_txt must hold at least ans_pos characters.
    ''' </summary>
    Public Sub set_blue_left_button()

        Dim i As Integer

        ' ans_pos 0 means nothing has been typed yet, so there is no prefix to show.
        If ans_pos = 0 Then Exit Sub

        For i = 0 To ans_pos
            If i >= ans_pos Or i >= spell_mark_length(terget_no, 1) Then Exit For
            If spell(terget_no, 1).Substring(spell_mark_start(terget_no, 1), (i + 1)) = ans_txt.Substring(0, i + 1) Then
                RichTextBox1.SelectionStart = spell_mark_start(terget_no, 1)
                RichTextBox1.SelectionLength = i + 1
                RichTextBox1.SelectedText = spell(terget_no, 1).Substring(spell_mark_start(terget_no, 1), (i + 1))
                RichTextBox1.SelectionStart = spell_mark_start(terget_no, 1)
                RichTextBox1.SelectionLength = i + 1
                RichTextBox1.SelectionColor = Color.Blue
            End If
        Next

        ' Typing one character past the mark reveals the final "e" when last_e is 1 and the last
        ' typed character is "e". Example: "make" with mark "a" at 1, ans_txt "ae" and ans_pos 2
        ' gives 1+1 = 2, so index 3 turns blue.
        If spell_mark_length(terget_no, 1) + 1 = ans_pos And last_e(terget_no, 1) = 1 Then
            If ans_txt.Substring(ans_pos - 1, 1) = "e" Then
                RichTextBox1.SelectionStart = spell(terget_no, 1).Length - 1
                RichTextBox1.SelectionLength = 1
                RichTextBox1.SelectedText = "e"
                RichTextBox1.SelectionStart = spell(terget_no, 1).Length - 1
                RichTextBox1.SelectionLength = 1
                RichTextBox1.SelectionColor = Color.Blue

            End If
        End If
    End Sub


    ''' <summary>
    ''' Mirrors set_blue_left_button for RichTextBox2, using column 2 of the arrays.
    ''' </summary>
    Public Sub set_blue_right_button()

        Dim i As Integer
        If ans_pos = 0 Then Exit Sub
        For i = 0 To ans_pos
            If i >= ans_pos Or i >= spell_mark_length(terget_no, 2) Then Exit For
            If spell(terget_no, 2).Substring(spell_mark_start(terget_no, 2), (i + 1)) = ans_txt.Substring(0, i + 1) Then
                RichTextBox2.SelectionStart = spell_mark_start(terget_no, 2)
                RichTextBox2.SelectionLength = i + 1
                RichTextBox2.SelectedText = spell(terget_no, 2).Substring(spell_mark_start(terget_no, 2), (i + 1))
                RichTextBox2.SelectionStart = spell_mark_start(terget_no, 2)
                RichTextBox2.SelectionLength = i + 1
                RichTextBox2.SelectionColor = Color.Blue
            End If
        Next

        If spell_mark_length(terget_no, 2) + 1 = ans_pos And last_e(terget_no, 2) = 1 Then
            If ans_txt.Substring(ans_pos - 1, 1) = "e" Then
                RichTextBox2.SelectionStart = spell(terget_no, 2).Length - 1
                RichTextBox2.SelectionLength = 1
                RichTextBox2.SelectedText = "e"
                RichTextBox2.SelectionStart = spell(terget_no, 2).Length - 1
                RichTextBox2.SelectionLength = 1
                RichTextBox2.SelectionColor = Color.Blue

            End If
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        ' Autoplay affects masking and colouring, so the boxes are redrawn and p_auto_option is
        ' set as for CheckBox3.
        p_auto_option = True
        If terget_no <> 0 Then
            set_button_text()
        End If
    End Sub
End Class
