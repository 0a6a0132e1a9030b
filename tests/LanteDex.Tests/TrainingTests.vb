''' <summary>
''' Form1, opened from Select_Form as a user opens it, answered through its own buttons and keys.
''' </summary>
Public Class TrainingTests

    <Fact>
    Public Sub ClearingStageOneStoresScoreAndBest()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Assert.Equal("ステージ１", f.Label5.Text)
            ' Start presses 開始♪ and stops both timers, so each Tick stands for one second of the
            ' stage clock.
            Start(f)
            Tick(f, 10)
            Using answers As New Answerer
                For i As Integer = 1 To 15
                    ' correct_ans is called directly rather than through the word buttons. The
                    ' fifteenth call clears the stage, and the ClearDialog it shows is answered by
                    ' the Answerer.
                    f.correct_ans()
                Next
                Assert.NotNull(answers.TextOf("ClearDialog"))
                Assert.Contains("338", answers.TextOf("ClearDialog"))
            End Using
            ' 15 right in 10 seconds: 15 x 10 x 1.5 / (10 / 15) = 337.5.
            Assert.Equal(338, LanteDex.My.MySettings.Default.hs1)
            Assert.Equal(338, LanteDex.My.MySettings.Default.st1_prev_score)
            Assert.NotEqual("", LanteDex.My.MySettings.Default.hs1_dt)
            ' A new stage best adds a line to the memo with the score, time, correct count and
            ' mistake count.
            Assert.Contains("ステージ1の自己ベストを更新しました．スコア：338, 時間：10秒，正解：15，不正解：0．", LanteDex.My.MySettings.Default.memo)
            Assert.Equal("338", f.h_score.Text)
            ' After clearing, the start button reads 開始♪ again, ready for another run.
            Assert.Equal("開始♪", f.Button11.Text)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ConsonantCourseGoesOnToStageTwoAfterNextStage()
        Dim main As MDIParent1 = ShowMain()
        Try
            ' The consonant course begins at stage 1. Clearing it shows NextStage, then moves the
            ' same Form1 on to ST2 instead of ending.
            Dim f As Form1 = OpenStage(main, "子音コース")
            Start(f)
            Tick(f, 10)
            Using answers As New Answerer
                For i As Integer = 1 To 15
                    f.correct_ans()
                Next
                Assert.NotNull(answers.TextOf("NextStage"))
            End Using
            Assert.Equal("ST2", p_stage)
            Assert.Equal("ステージ２", f.Label5.Text)
            Assert.Equal("/30", f.Label2.Text)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ThirdMistakeEndsStageWithFailFormAndNoScore()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Start(f)
            Tick(f, 5)
            ' One correct answer comes first, so the final check can show that later answers no
            ' longer count.
            f.correct_ans()
            Using answers As New Answerer
                f.fail_ans()
                f.fail_ans()
                ' Two mistakes leave the stage running, and each mistake checks one radio button
                ' as a mark.
                Assert.Null(answers.TextOf("FailForm"))
                Assert.True(f.RadioButton1.Checked And f.RadioButton2.Checked)
                ' The third mistake ends the stage with FailForm. Nothing is scored or stored.
                f.fail_ans()
                Assert.Contains("３問不正解！", answers.TextOf("FailForm"))
            End Using
            Assert.True(f.RadioButton1.Checked And f.RadioButton2.Checked And f.RadioButton3.Checked)
            Assert.Equal(0, p_score)
            Assert.Equal(0, LanteDex.My.MySettings.Default.st1_prev_score)
            Assert.Equal(0, LanteDex.My.MySettings.Default.hs1)
            ' The stage is over: the word buttons answer nothing until 開始♪.
            f.correct_ans()
            ' The correct count still shows the single answer from before the failure, padded to
            ' six characters.
            Assert.Equal("     1", f.Label6.Text)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TimeLimitEndsStageWithFailForm()
        Dim main As MDIParent1 = ShowMain()
        Try
            ' Set before the stage opens, because Form1 takes its limit from p_op_check_time when
            ' it opens; the /3 label confirms this.
            p_op_check_time = 3
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Assert.Equal("/3", f.Label10.Text)
            Start(f)
            f.correct_ans()
            Using answers As New Answerer
                ' Three ticks reach the limit without failing; the fourth goes over it and ends
                ' the stage.
                Tick(f, 3)
                Assert.Null(answers.TextOf("FailForm"))
                Tick(f, 1)
                Assert.Contains("制限時間オーバー！", answers.TextOf("FailForm"))
            End Using
            Assert.Equal(0, p_score)
            ' The time bar stays at the limit value of 3.
            Assert.Equal(3, f.ProgressBar2.Value)
            Assert.Equal("開始♪", f.Button11.Text)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TypeOnlyModeAnswersFromTypedLettersAndCountsWrongLetter()
        Dim main As MDIParent1 = ShowMain()
        Try
            ' Set before the stage opens, so Form1 opens with type-only mode (CheckBox8) on.
            LanteDex.My.MySettings.Default.typemode = "1"
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Assert.True(f.CheckBox8.Checked)
            Start(f)
            ' In this mode the word is shown with underscores as blanks to be typed.
            Assert.Contains("_", f.RichTextBox1.Text & f.RichTextBox2.Text)
            ' ans_txt is the private field holding the letters to type. Each letter is sent to the
            ' KeyDown handler, and finishing them answers the question.
            For Each c As Char In CStr(GetField(f, "ans_txt"))
                CallPrivate(f, "Form1_KeyDown", f, New KeyEventArgs(KeyFromChar(c)))
            Next
            Assert.Equal("     1", f.Label6.Text)
            ' Picks a letter that cannot be the next one expected: z if the answer starts with q,
            ' otherwise q.
            Dim wrong As Char = If(CStr(GetField(f, "ans_txt")).StartsWith("q"), "z"c, "q"c)
            CallPrivate(f, "Form1_KeyDown", f, New KeyEventArgs(KeyFromChar(wrong)))
            ' A wrong letter raises the mistake count in Label12 and shows × in Label9.
            Assert.Equal("1", f.Label12.Text)
            Assert.Equal("×", f.Label9.Text)
        Finally
            main.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Maps a space to Keys.Space and a letter to the Keys member of its upper-case name, for
    ''' example 'a' becomes "A" and then Keys.A.
    ''' </summary>
    Private Shared Function KeyFromChar(ByVal c As Char) As Keys
        If c = " "c Then Return Keys.Space
        Return CType([Enum].Parse(GetType(Keys), Char.ToUpper(c).ToString()), Keys)
    End Function

    <Fact>
    Public Sub PauseStopsClockAndAnswerButtons()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Start(f)
            Tick(f, 2)
            ' Button13 pauses the stage: its text becomes 再開♪ and the answer buttons are disabled.
            f.Button13.PerformClick()
            Assert.Equal("再開♪", f.Button13.Text)
            Assert.False(f.Button1.Enabled Or f.Button2.Enabled Or f.Button4.Enabled)
            ' Tick calls the handler directly, so the clock holding at 2 shows that the handler
            ' itself checks the pause.
            Tick(f, 3)
            Assert.Equal("     2", f.disptime.Text)
            f.Button13.PerformClick()
            Assert.True(f.Button1.Enabled And f.Button2.Enabled)
            Tick(f, 1)
            Assert.Equal("     3", f.disptime.Text)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PreviousQuestionShowsThePairJustAsked()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Start(f)
            ' Button12 stays disabled until a question has been answered.
            Assert.False(f.Button12.Enabled)
            ' The word is captured before correct_ans moves on to the next question.
            Dim asked As String = f.RichTextBox1.Text
            f.correct_ans()
            Assert.True(f.Button12.Enabled)
            Using answers As New Answerer
                f.Button12.PerformClick()
                Assert.Contains(asked, answers.TextOf("previous"))
                Assert.Contains("再生された単語", answers.TextOf("previous"))
            End Using
            ' Closing the previous-question dialog resets its open flag and the stop flag.
            Assert.Equal("0", p_prev_opened)
            Assert.Equal(0, p_stop_flg)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RightClickOnWordShowsItsMeaning()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Start(f)
            ' mean is a private two-dimensional table, and terget_no is the row of the current
            ' word. Column 2 holds the text the right-click dialog shows.
            Dim meanings(,) As String = DirectCast(GetField(f, "mean"), String(,))
            Dim row As Integer = CInt(GetField(f, "terget_no"))
            Using answers As New Answerer
                CallPrivate(f, "RichTextBox2_MouseDown", f.RichTextBox2, RightClick())
                Assert.Contains(meanings(row, 2), answers.TextOf("xmsg"))
            End Using
            ' Closing the xmsg dialog resets p_msg_opened to "0".
            Assert.Equal("0", p_msg_opened)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReviewButtonShowsTheMistakes()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ１")
            Start(f)
            ' The word is captured before fail_ans moves on. Button7 is enabled only once there is
            ' a mistake to review.
            Dim missed As String = f.RichTextBox1.Text
            Assert.False(f.Button7.Enabled)
            f.fail_ans()
            Using answers As New Answerer
                f.Button7.PerformClick()
                Assert.Contains(missed, answers.TextOf("ReviewForm"))
            End Using
            Assert.Equal("0", p_review_opened)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TickAddsStageAndDayTimeAndNewDayWritesMemoLine()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ２")
            Start(f)
            ' p_sec is the total of seconds shown in the status bar; it is captured before ticking
            ' so the increase can be checked.
            Dim seconds As Integer = p_sec
            Tick(f, 1)
            ' The first tick starts the day: the default date writes no memo line.
            Assert.Equal("", LanteDex.My.MySettings.Default.memo)
            Assert.Equal(1, LanteDex.My.MySettings.Default.training_days)
            Tick(f, 2)
            ' Each tick adds one second to both the stage 2 total and today's time.
            Assert.Equal(3, LanteDex.My.MySettings.Default.st2_total_time)
            Assert.Equal(3, LanteDex.My.MySettings.Default.today_time)
            Assert.Equal(seconds + 3, p_sec)
            Assert.EndsWith((p_sec Mod 60) & "秒", main.ToolStripStatusLabel1.Text)
            ' A past date with 3725 seconds makes the next tick start a new day. It writes the old
            ' day's line to the memo, resets today's time to that one tick and counts another
            ' training day.
            LanteDex.My.MySettings.Default.today = "2020/01/02"
            LanteDex.My.MySettings.Default.today_time = 3725
            Tick(f, 1)
            Assert.Contains("2020/01/02のトレーニング時間：1時間 2分 5秒．", LanteDex.My.MySettings.Default.memo)
            Assert.Equal(1, LanteDex.My.MySettings.Default.today_time)
            Assert.Equal(2, LanteDex.My.MySettings.Default.training_days)
            ' The stage 1 total is untouched, because ticks add only to the running stage.
            Assert.Equal(0, LanteDex.My.MySettings.Default.st1_total_time)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnlicensedStageFiveStopsAtFirstCorrectAnswer()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ５")
            Start(f)
            Using answers As New Answerer
                ' Unlicensed, stage 5 stops at the first correct answer: it shows LIS_msg, resets
                ' the start button and disables pause.
                f.correct_ans()
                Assert.Contains("ライセンスキーの登録が必要です", answers.TextOf("LIS_msg"))
            End Using
            Assert.Equal("開始♪", f.Button11.Text)
            Assert.False(f.Button13.Enabled)
            ' After the stop, answers are ignored and the count stays at 1.
            f.correct_ans()
            Assert.Equal("     1", f.Label6.Text)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub UnlicensedStageThreeRunsThreeTimesThenStops()
        Dim main As MDIParent1 = ShowMain()
        Try
            Dim f As Form1 = OpenStage(main, "ステージ３")
            Using answers As New Answerer
                For run As Integer = 1 To 3
                    Start(f)
                    ' Each unlicensed start shows the runs that remain: 4 - run gives 3, 2 and
                    ' then 1.
                    Assert.Contains("あと " & (4 - run) & " 回", answers.Seen(answers.Seen.Count - 1))
                    f.correct_ans()
                    Assert.Equal("     1", f.Label6.Text)
                Next
                Dim shown As Integer = answers.Seen.Count
                ' The fourth start shows no message, though ST3 has counted it as run 4. The first
                ' correct answer then shows the over-limit message and stops the stage.
                Start(f)
                Assert.Equal(shown, answers.Seen.Count)
                Assert.Equal(4, LanteDex.My.MySettings.Default.ST3)
                f.correct_ans()
                Assert.Contains("3 回を超えて", answers.Seen(answers.Seen.Count - 1))
            End Using
            Assert.Equal("開始♪", f.Button11.Text)
        Finally
            main.Close()
        End Try
    End Sub

End Class
