' Computes a finished round's score and average answer time, records each stage's best and last
' score in application settings, and keeps a copy of each missed word for review. calculate_score
' turns the shared count, fail_count and time into p_score and p_time. set_high_score then
' compares p_score with the stored best for the stage chosen by p_stage and hands off to
' log_h_score. set_review_terget copies both entries of the current target word into the review
' arrays at the slot given by fail_count. All three work on Form1 fields and My.Settings rather
' than on parameters or return values.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Net correct answers (count minus fail_count) from the last calculate_score call that had
    ''' more correct than failed answers; left unchanged otherwise.
    ''' </summary>
    Dim net_score As Integer

    Sub set_high_score()

        ' When the TrainingMGT setting is "0", nothing is recorded and log_h_score is not called;
        ' high_flg, w_stage and p_prev_score keep their earlier values.
        If My.Settings.TrainingMGT = "0" Then
            Exit Sub
        End If

        ' Reset here so high_flg reflects only this call's comparison.
        high_flg = False

        ' Every stage block follows the same order. It first reads the stored best into
        ' p_prev_score, before that best can be overwritten. It then stores this run's p_score and
        ' today's date as the stage's last result. It replaces the best only on a strictly higher
        ' score, so a tie keeps the older best and its date. A p_stage outside ST1 to ST12 matches
        ' no case and changes no setting.
        Select Case p_stage
            Case "ST1"
                w_stage = "1"
                p_prev_score = My.Settings.hs1
                My.Settings.st1_prev_score = p_score
                My.Settings.st1_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs1 < p_score Then
                    My.Settings.hs1 = p_score
                    My.Settings.hs1_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST2"
                w_stage = "2"
                p_prev_score = My.Settings.hs2
                My.Settings.st2_prev_score = p_score
                My.Settings.st2_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs2 < p_score Then
                    My.Settings.hs2 = p_score
                    My.Settings.hs2_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST3"
                w_stage = "3"
                p_prev_score = My.Settings.hs3
                My.Settings.st3_prev_score = p_score
                My.Settings.st3_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs3 < p_score Then
                    My.Settings.hs3 = p_score
                    My.Settings.hs3_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST4"
                w_stage = "4"
                p_prev_score = My.Settings.hs4
                My.Settings.st4_prev_score = p_score
                My.Settings.st4_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs4 < p_score Then
                    My.Settings.hs4 = p_score
                    My.Settings.hs4_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST5"
                w_stage = "5"
                p_prev_score = My.Settings.hs5
                My.Settings.st5_prev_score = p_score
                My.Settings.st5_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs5 < p_score Then
                    My.Settings.hs5 = p_score
                    My.Settings.hs5_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST6"
                w_stage = "6"
                p_prev_score = My.Settings.hs6
                My.Settings.st6_prev_score = p_score
                My.Settings.st6_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs6 < p_score Then
                    My.Settings.hs6 = p_score
                    My.Settings.hs6_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST7"
                w_stage = "7"
                p_prev_score = My.Settings.hs7
                My.Settings.st7_prev_score = p_score
                My.Settings.st7_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs7 < p_score Then
                    My.Settings.hs7 = p_score
                    My.Settings.hs7_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST8"
                w_stage = "8"
                p_prev_score = My.Settings.hs8
                My.Settings.st8_prev_score = p_score
                My.Settings.st8_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs8 < p_score Then
                    My.Settings.hs8 = p_score
                    My.Settings.hs8_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST9"
                w_stage = "9"
                p_prev_score = My.Settings.hs9
                My.Settings.st9_prev_score = p_score
                My.Settings.st9_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs9 < p_score Then
                    My.Settings.hs9 = p_score
                    My.Settings.hs9_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST10"
                w_stage = "10"
                p_prev_score = My.Settings.hs10
                My.Settings.st10_prev_score = p_score
                My.Settings.st10_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs10 < p_score Then
                    My.Settings.hs10 = p_score
                    My.Settings.hs10_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST11"
                w_stage = "11"
                p_prev_score = My.Settings.hs11
                My.Settings.st11_prev_score = p_score
                My.Settings.st11_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs11 < p_score Then
                    My.Settings.hs11 = p_score
                    My.Settings.hs11_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
            Case "ST12"
                w_stage = "12"
                p_prev_score = My.Settings.hs12
                My.Settings.st12_prev_score = p_score
                My.Settings.st12_prev_dt = System.DateTime.Now.Date
                If My.Settings.hs12 < p_score Then
                    My.Settings.hs12 = p_score
                    My.Settings.hs12_dt = System.DateTime.Now.Date
                    high_flg = True
                End If
        End Select

        ' Reached for any p_stage once TrainingMGT is not "0", even when no case matched.
        log_h_score()

    End Sub

    Sub calculate_score()

        p_correct = count
        p_fail_count = fail_count

        ' When fails equal or exceed correct answers, the score is "0"; this branch also keeps
        ' net_score above zero for the divisions below.
        If count > fail_count Then

            net_score = count - fail_count

            ' Equals 15 × net² / time, rounded to a whole number: count 12, fail_count 2 and time
            ' 50 give net 10, time/net 5, 1.5/5 = 0.3, and 10 × 10 × 0.3 = 30.
            text_work = Format(net_score * 10 * (1.5 / (time / net_score)), "0")

        Else

            text_work = "0"

        End If

        ' p_score receives the formatted text that set_high_score later compares with the stored
        ' best.
        p_score = text_work

        If count > 0 Then
            ' Divides by count, not net_score: time 50 over count 12 is 4.166…, shown as "4.2" and
            ' padded to six characters as "   4.2".
            text_work = Format(time / count, "0.0")
            AV_Time.Text = text_work.PadLeft(6)
        Else
            ' With no correct answers there is nothing to divide by, so the raw total time is
            ' shown instead.
            text_work = time
            AV_Time.Text = text_work.PadLeft(6)
        End If
        ' Taken from the label, so p_time includes the left padding.
        p_time = AV_Time.Text

    End Sub

    Sub set_review_terget()


        ' Copied before the limit check, so p_fail_count stays current even when the word itself
        ' is not stored.
        p_fail_count = fail_count

        ' Only slots up to index 30 are filled; later misses are counted but not kept for review.
        If fail_count > 30 Then
            Exit Sub
        End If

        ' The slot index is the current fail_count, so two calls at the same count overwrite one
        ' slot.
        p_review_terget_sw(fail_count) = terget_sw

        ' Columns 1 and 2 of the target row are copied field by field; a new per-word array needs
        ' a matching p_review_ copy in both blocks.
        p_review_file_name(fail_count, 1) = file_name(terget_no, 1)
        p_review_spell(fail_count, 1) = spell(terget_no, 1)
        p_review_spell_mark_start(fail_count, 1) = spell_mark_start(terget_no, 1)
        p_review_spell_mark_length(fail_count, 1) = spell_mark_length(terget_no, 1)
        p_review_phonetic(fail_count, 1) = phonetic(terget_no, 1)
        p_review_phonetic_mark_start(fail_count, 1) = phonetic_mark_start(terget_no, 1)
        p_review_phonetic_mark_length(fail_count, 1) = phonetic_mark_length(terget_no, 1)
        p_review_hint(fail_count, 1) = hint(terget_no, 1)
        p_review_mouth_image(fail_count, 1) = mouth_image(terget_no, 1)
        p_review_last_e(fail_count, 1) = last_e(terget_no, 1)
        p_review_mean(fail_count, 1) = mean(terget_no, 1)

        p_review_file_name(fail_count, 2) = file_name(terget_no, 2)
        p_review_spell(fail_count, 2) = spell(terget_no, 2)
        p_review_spell_mark_start(fail_count, 2) = spell_mark_start(terget_no, 2)
        p_review_spell_mark_length(fail_count, 2) = spell_mark_length(terget_no, 2)
        p_review_phonetic(fail_count, 2) = phonetic(terget_no, 2)
        p_review_phonetic_mark_start(fail_count, 2) = phonetic_mark_start(terget_no, 2)
        p_review_phonetic_mark_length(fail_count, 2) = phonetic_mark_length(terget_no, 2)
        p_review_hint(fail_count, 2) = hint(terget_no, 2)
        p_review_mouth_image(fail_count, 2) = mouth_image(terget_no, 2)
        p_review_last_e(fail_count, 2) = last_e(terget_no, 2)
        p_review_mean(fail_count, 2) = mean(terget_no, 2)

    End Sub
    
End Class
