' Fills a read-only score summary when the form loads, taking every value from application
' settings for twelve numbered items and writing nothing back. For each item it shows the target,
' a progress bar of the best record against that target, the best record and its date, the latest
' record and its date, and the accumulated time split into hours, minutes and seconds. Best
' records that reach their target turn lime, and dates equal to today are bolded together with the
' record beside them. It also shows the total time across all twelve items, today's running time,
' a memo and a training-day count. The class-level fields are scratch space that each section of
' the load handler reuses in turn.
Partial Public Class score
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scratch percentage shared by all twelve progress-bar blocks; each block overwrites it before
    ''' clamping, so nothing carries over from the previous item.
    ''' </summary>
    Dim w_progress As Integer
    ''' <summary>
    ''' Today's date as text; both bolding passes compare text box contents against it, so it must
    ''' be assigned before either pass runs.
    ''' </summary>
    Dim w_date As String
    ''' <summary>
    ''' Whole hours taken from a seconds total; w_hour, w_min and w_sec are reused by every
    ''' time-formatting block, including the grand total and today's time.
    ''' </summary>
    Dim w_hour As Long
    ''' <summary>
    ''' For a non-negative total, this stays between 0 and 59 because it is taken from what is left
    ''' after the whole hours are removed.
    ''' </summary>
    Dim w_min As Integer
    ''' <summary>
    ''' The seconds left over after whole hours and minutes are removed; like w_min, it stays
    ''' between 0 and 59 for a non-negative total.
    ''' </summary>
    Dim w_sec As Integer
    ''' <summary>
    ''' Sum of the twelve per-item second totals, held as an Integer before it is split the same way
    ''' as a single item.
    ''' </summary>
    Dim w_total_time As Integer

    ''' <summary>
    ''' Runs once as the form opens, only reading settings and setting control text, colours and
    ''' fonts; nothing here runs again later, so settings changed while the form is open are not
    ''' reflected.
    ''' </summary>
    Private Sub score_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '現在時刻（ラベル2にセット）
        Label2.Text = Date.Now

        'ラベルにターゲットタイムをセット

        Label016.Text = "(/" & My.Settings.st1_target & ")"
        ' Like the label above, each target label wraps the stored target in "(/" and ")" so it
        ' reads as a denominator beside the record; a target of 30 shows as "(/30)".
        Label026.Text = "(/" & My.Settings.st2_target & ")"
        Label036.Text = "(/" & My.Settings.st3_target & ")"
        Label046.Text = "(/" & My.Settings.st4_target & ")"
        Label056.Text = "(/" & My.Settings.st5_target & ")"
        Label066.Text = "(/" & My.Settings.st6_target & ")"
        Label076.Text = "(/" & My.Settings.st7_target & ")"
        Label086.Text = "(/" & My.Settings.st8_target & ")"
        Label096.Text = "(/" & My.Settings.st9_target & ")"
        Label106.Text = "(/" & My.Settings.st10_target & ")"
        Label116.Text = "(/" & My.Settings.st11_target & ")"
        Label126.Text = "(/" & My.Settings.st12_target & ")"

        'プログレスバー（項目１）    
        If My.Settings.st1_target = 0 Then
            ' A zero target counts as already met and shows a full bar, which matches the later
            ' lime check, where any best record of zero or more meets a zero target; this branch
            ' also keeps the division below from running with a zero divisor.
            w_progress = 100
        Else
            ' "/" is floating-point division, and storing the result in the Integer field rounds
            ' to the nearest whole number, with ties going to the even number; a best of 2 against
            ' a target of 3 gives 66.67, shown as 67.
            w_progress = My.Settings.hs1 / My.Settings.st1_target * 100
        End If
        ' A record beyond the target gives more than 100; for example, 45 against 30 gives 150,
        ' and this caps it at 100 so a bar with the default Maximum of 100 accepts the value.
        If w_progress > 100 Then w_progress = 100
        ' Value must lie between the bar's Minimum and Maximum, so this line expects the ratio to
        ' be zero or more.
        ProgressBar1.Value = w_progress

        'プログレスバー（項目２）
        If My.Settings.st2_target = 0 Then
            w_progress = 100
        Else
            ' Items 2 to 12 repeat the item 1 pattern, pairing hsN with stN_target and
            ' ProgressBarN; any change to the formula or the clamp has to be repeated in all
            ' twelve blocks.
            w_progress = My.Settings.hs2 / My.Settings.st2_target * 100
        End If

        If w_progress > 100 Then w_progress = 100
        ProgressBar2.Value = w_progress

        'プログレスバー（項目３）
        If My.Settings.st3_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs3 / My.Settings.st3_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar3.Value = w_progress

        'プログレスバー（項目４）
        If My.Settings.st4_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs4 / My.Settings.st4_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar4.Value = w_progress

        'プログレスバー（項目５）
        If My.Settings.st5_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs5 / My.Settings.st5_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar5.Value = w_progress

        'プログレスバー（項目６）
        If My.Settings.st6_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs6 / My.Settings.st6_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar6.Value = w_progress

        'プログレスバー（項目７）
        If My.Settings.st7_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs7 / My.Settings.st7_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar7.Value = w_progress

        'プログレスバー（項目８）
        If My.Settings.st8_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs8 / My.Settings.st8_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar8.Value = w_progress

        'プログレスバー（項目９）
        If My.Settings.st9_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs9 / My.Settings.st9_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar9.Value = w_progress

        'プログレスバー（項目１０）
        If My.Settings.st10_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs10 / My.Settings.st10_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar10.Value = w_progress

        'プログレスバー（項目１１）
        If My.Settings.st11_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs11 / My.Settings.st11_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ProgressBar11.Value = w_progress

        'プログレスバー（項目１２）
        If My.Settings.st12_target = 0 Then
            w_progress = 100
        Else
            w_progress = My.Settings.hs12 / My.Settings.st12_target * 100
        End If
        If w_progress > 100 Then w_progress = 100
        ' This is the last of the twelve bars; after this line nothing reads w_progress.
        ProgressBar12.Value = w_progress

        '最高記録（項目１）
        TextBox011.Text = My.Settings.hs1
        '最高記録（項目２）
        TextBox021.Text = My.Settings.hs2
        '最高記録（項目３）
        TextBox031.Text = My.Settings.hs3
        '最高記録（項目４）
        TextBox041.Text = My.Settings.hs4
        '最高記録（項目５）
        TextBox051.Text = My.Settings.hs5
        '最高記録（項目６）
        TextBox061.Text = My.Settings.hs6
        '最高記録（項目７）
        TextBox071.Text = My.Settings.hs7
        '最高記録（項目８）
        TextBox081.Text = My.Settings.hs8
        '最高記録（項目９）
        TextBox091.Text = My.Settings.hs9
        '最高記録（項目１０）
        TextBox101.Text = My.Settings.hs10
        '最高記録（項目１１）
        TextBox111.Text = My.Settings.hs11
        '最高記録（項目１２）
        TextBox121.Text = My.Settings.hs12

        '最高記録更新日（項目１）
        TextBox012.Text = My.Settings.hs1_dt
        '最高記録更新日（項目２）
        TextBox022.Text = My.Settings.hs2_dt
        '最高記録更新日（項目３）
        TextBox032.Text = My.Settings.hs3_dt
        '最高記録更新日（項目４）
        TextBox042.Text = My.Settings.hs4_dt
        '最高記録更新日（項目５）
        TextBox052.Text = My.Settings.hs5_dt
        '最高記録更新日（項目６）
        TextBox062.Text = My.Settings.hs6_dt
        '最高記録更新日（項目７）
        TextBox072.Text = My.Settings.hs7_dt
        '最高記録更新日（項目８）
        TextBox082.Text = My.Settings.hs8_dt
        '最高記録更新日（項目９）
        TextBox092.Text = My.Settings.hs9_dt
        '最高記録更新日（項目１０）
        TextBox102.Text = My.Settings.hs10_dt
        '最高記録更新日（項目１１）
        TextBox112.Text = My.Settings.hs11_dt
        '最高記録更新日（項目１２）
        TextBox122.Text = My.Settings.hs12_dt

        '最新記録（項目１）
        TextBox015.Text = My.Settings.st1_prev_score
        '最新記録（項目２）
        TextBox025.Text = My.Settings.st2_prev_score
        '最新記録（項目３）
        TextBox035.Text = My.Settings.st3_prev_score
        '最新記録（項目４）
        TextBox045.Text = My.Settings.st4_prev_score
        '最新記録（項目５）
        TextBox055.Text = My.Settings.st5_prev_score
        '最新記録（項目６）
        TextBox065.Text = My.Settings.st6_prev_score
        '最新記録（項目７）
        TextBox075.Text = My.Settings.st7_prev_score
        '最新記録（項目８）
        TextBox085.Text = My.Settings.st8_prev_score
        '最新記録（項目９）
        TextBox095.Text = My.Settings.st9_prev_score
        '最新記録（項目１０）
        TextBox105.Text = My.Settings.st10_prev_score
        '最新記録（項目１１）
        TextBox115.Text = My.Settings.st11_prev_score
        '最新記録（項目１２）
        TextBox125.Text = My.Settings.st12_prev_score

        '最高記録がターゲット以上なら色（項目１）
        If My.Settings.hs1 >= My.Settings.st1_target Then TextBox011.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目２）
        If My.Settings.hs2 >= My.Settings.st2_target Then TextBox021.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目３）
        If My.Settings.hs3 >= My.Settings.st3_target Then TextBox031.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目４）
        If My.Settings.hs4 >= My.Settings.st4_target Then TextBox041.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目５）
        If My.Settings.hs5 >= My.Settings.st5_target Then TextBox051.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目６）
        If My.Settings.hs6 >= My.Settings.st6_target Then TextBox061.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目７）
        If My.Settings.hs7 >= My.Settings.st7_target Then TextBox071.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目８）
        If My.Settings.hs8 >= My.Settings.st8_target Then TextBox081.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目９）
        If My.Settings.hs9 >= My.Settings.st9_target Then TextBox091.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目１０）
        If My.Settings.hs10 >= My.Settings.st10_target Then TextBox101.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目１１）
        If My.Settings.hs11 >= My.Settings.st11_target Then TextBox111.ForeColor = Color.Lime
        '最高記録がターゲット以上なら色（項目１２）
        If My.Settings.hs12 >= My.Settings.st12_target Then TextBox121.ForeColor = Color.Lime

        '今日の日付け
        w_date = Date.Now.Date
        '最高記録の日付が本日なら太字
        If TextBox012.Text = w_date Then '項目１
            ' The date box and its best-record box are made bold together so the pair stands out.
            ' The match above is a text comparison: a Date at midnight converts to date-only text,
            ' so it succeeds only when the stored date produces exactly that same text under the
            ' current culture. A stored value that carries a time of day will not match.
            TextBox012.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox011.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        ' Items 2 to 12 repeat this check, comparing the date box whose name ends in 2 and bolding
        ' it together with the best-record box ending in 1.
        If TextBox022.Text = w_date Then '項目２
            TextBox022.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox021.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox032.Text = w_date Then '項目３
            TextBox032.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox031.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox042.Text = w_date Then '項目４
            TextBox042.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox041.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox052.Text = w_date Then '項目５
            TextBox052.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox051.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox062.Text = w_date Then '項目６
            TextBox062.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox061.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox072.Text = w_date Then '項目７
            TextBox072.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox071.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        If TextBox082.Text = w_date Then '項目８
            TextBox082.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox081.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox092.Text = w_date Then '項目９
            TextBox092.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox091.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox102.Text = w_date Then '項目１０
            TextBox102.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox101.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox112.Text = w_date Then '項目１１
            TextBox112.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox111.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If
        If TextBox122.Text = w_date Then '項目１２
            TextBox122.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox121.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '（項目１）
        '記録時間
        w_hour = My.Settings.st1_total_time \ 3600
        ' Integer division: a total of 3725 seconds gives 1 hour on the line above, and then (3725
        ' - 3600) \ 60 gives 2 minutes here.
        w_min = (My.Settings.st1_total_time - w_hour * 3600) \ 60
        ' The remainder after whole hours and minutes are removed; continuing the example, 3725 -
        ' 3600 - 120 leaves 5 seconds.
        w_sec = My.Settings.st1_total_time - w_hour * 3600 - w_min * 60
        ' Builds text such as "1時間 2分 5秒" with no zero padding, so 65 seconds shows as "0時間 1分
        ' 5秒".
        TextBox014.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目２）
        '記録時間
        w_hour = My.Settings.st2_total_time \ 3600
        ' Each later item splits its own stN_total_time the same way into the box whose name ends
        ' in 4; w_hour is overwritten first, so the order hours, minutes, seconds must be kept.
        w_min = (My.Settings.st2_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st2_total_time - w_hour * 3600 - w_min * 60
        TextBox024.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目３）
        '記録時間
        w_hour = My.Settings.st3_total_time \ 3600
        w_min = (My.Settings.st3_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st3_total_time - w_hour * 3600 - w_min * 60
        TextBox034.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目４）
        '記録時間
        w_hour = My.Settings.st4_total_time \ 3600
        w_min = (My.Settings.st4_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st4_total_time - w_hour * 3600 - w_min * 60
        TextBox044.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目５）
        '記録時間
        w_hour = My.Settings.st5_total_time \ 3600
        w_min = (My.Settings.st5_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st5_total_time - w_hour * 3600 - w_min * 60
        TextBox054.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目６）
        '記録時間
        w_hour = My.Settings.st6_total_time \ 3600
        w_min = (My.Settings.st6_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st6_total_time - w_hour * 3600 - w_min * 60
        TextBox064.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目７）
        '記録時間
        w_hour = My.Settings.st7_total_time \ 3600
        w_min = (My.Settings.st7_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st7_total_time - w_hour * 3600 - w_min * 60
        TextBox074.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目８）
        '記録時間
        w_hour = My.Settings.st8_total_time \ 3600
        w_min = (My.Settings.st8_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st8_total_time - w_hour * 3600 - w_min * 60
        TextBox084.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目９）
        '記録時間
        w_hour = My.Settings.st9_total_time \ 3600
        w_min = (My.Settings.st9_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st9_total_time - w_hour * 3600 - w_min * 60
        TextBox094.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目１０）
        '記録時間
        w_hour = My.Settings.st10_total_time \ 3600
        w_min = (My.Settings.st10_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st10_total_time - w_hour * 3600 - w_min * 60
        TextBox104.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目１１）
        '記録時間
        w_hour = My.Settings.st11_total_time \ 3600
        w_min = (My.Settings.st11_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st11_total_time - w_hour * 3600 - w_min * 60
        TextBox114.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        '（項目１２）
        '記録時間
        w_hour = My.Settings.st12_total_time \ 3600
        w_min = (My.Settings.st12_total_time - w_hour * 3600) \ 60
        w_sec = My.Settings.st12_total_time - w_hour * 3600 - w_min * 60
        TextBox124.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        ' 総合計トレーニング時間
        w_total_time = My.Settings.st1_total_time + My.Settings.st2_total_time + My.Settings.st3_total_time + My.Settings.st4_total_time + My.Settings.st5_total_time + My.Settings.st6_total_time + My.Settings.st7_total_time + My.Settings.st8_total_time + My.Settings.st9_total_time + My.Settings.st10_total_time + My.Settings.st11_total_time + My.Settings.st12_total_time
        ' The grand total is split exactly like a single item; for example, two items with 3000
        ' and 4200 seconds and the rest at zero sum to 7200 and display as "2時間 0分 0秒".
        w_hour = w_total_time \ 3600
        w_min = (w_total_time - w_hour * 3600) \ 60
        w_sec = w_total_time - w_hour * 3600 - w_min * 60
        TextBox3.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"

        'もし今日の合計時間を記録している最中であれば
        If My.Settings.today = Date.Now.Date Then
            ' Today's time is shown only when the stored day equals today's date; on a new day the
            ' old today_time stays in settings but is not displayed.
            w_hour = My.Settings.today_time \ 3600
            w_min = (My.Settings.today_time - w_hour * 3600) \ 60
            w_sec = My.Settings.today_time - w_hour * 3600 - w_min * 60
            TextBox2.Text = w_hour & "時間 " & w_min & "分 " & w_sec & "秒"
        Else
            ' Any other stored day, earlier or later, shows a zero time in the same format as the
            ' other time boxes.
            TextBox2.Text = "0時間 0分 0秒"
        End If

        '最新の記録日付が本日なら太字(項目１）
        TextBox013.Text = My.Settings.st1_prev_dt
        ' The same text match against w_date as the best-record check, here bolding the
        ' latest-record date with the latest score beside it; an item can be bold in both places
        ' when its best and latest records were both set today.
        If TextBox013.Text = w_date Then
            TextBox013.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox015.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目２）
        TextBox023.Text = My.Settings.st2_prev_dt
        ' Items 2 to 12 repeat this step: the box ending in 3 gets the latest date, and if it
        ' matches today it is bolded together with the latest-score box ending in 5.
        If TextBox023.Text = w_date Then
            TextBox023.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox025.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目３）
        TextBox033.Text = My.Settings.st3_prev_dt
        If TextBox033.Text = w_date Then
            TextBox033.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox035.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目４）
        TextBox043.Text = My.Settings.st4_prev_dt
        If TextBox043.Text = w_date Then
            TextBox043.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox045.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目５）
        TextBox053.Text = My.Settings.st5_prev_dt
        If TextBox053.Text = w_date Then
            TextBox053.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox055.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目６）
        TextBox063.Text = My.Settings.st6_prev_dt
        If TextBox063.Text = w_date Then
            TextBox063.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox065.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目７）
        TextBox073.Text = My.Settings.st7_prev_dt
        If TextBox073.Text = w_date Then
            TextBox073.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox075.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目８）
        TextBox083.Text = My.Settings.st8_prev_dt
        If TextBox083.Text = w_date Then
            TextBox083.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox085.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目９）
        TextBox093.Text = My.Settings.st9_prev_dt
        If TextBox093.Text = w_date Then
            TextBox093.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox095.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目１０）
        TextBox103.Text = My.Settings.st10_prev_dt
        If TextBox103.Text = w_date Then
            TextBox103.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox105.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目１１）
        TextBox113.Text = My.Settings.st11_prev_dt
        If TextBox113.Text = w_date Then
            TextBox113.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox115.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        '最新の記録日付が本日なら太字(項目１２）
        TextBox123.Text = My.Settings.st12_prev_dt
        ' This is the last of the twelve latest-date checks; after it the handler fills the memo
        ' and the training-day count as plain text and moves focus to Button1, so the form does
        ' not open with a text box focused.
        If TextBox123.Text = w_date Then
            TextBox123.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            TextBox125.Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
        End If

        'メモ
        TextBox1.Text = My.Settings.memo

        'トレーニング日数
        TextBox4.Text = My.Settings.training_days

        'フォーカスを設定
        Me.ActiveControl = Button1
    End Sub
End Class
