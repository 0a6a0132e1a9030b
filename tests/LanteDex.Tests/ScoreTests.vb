''' <summary>
''' The training status screen (score) and the options (Option_Form) over stored settings.
''' </summary>
Public Class ScoreTests

    ''' <summary>
    ''' Writes a fixed set of records into the in-memory user settings, so the status-screen tests
    ''' all read the same values. Nothing is saved here. 3725 seconds is 1 hour 2 minutes 5 seconds
    ''' (3600 + 120 + 5), which is the duration text the tests expect.
    ''' </summary>
    Private Shared Sub StoreRecords()
        With LanteDex.My.MySettings.Default
            .hs1 = 100
            .hs1_dt = "2026/01/02"
            .st1_prev_score = 90
            .st1_prev_dt = "2026/01/03"
            .st1_total_time = 3725
            .hs2 = 30
            .training_days = 4
            .memo = "older memo"
        End With
    End Sub

    <Fact>
    Public Sub StatusScreenShowsRecordsTargetsAndCappedProgress()
        Dim main As MDIParent1 = ShowMain()
        Try
            ' ShowMain resets and reloads the settings, so the records must be stored after it or
            ' they would be wiped.
            StoreRecords()
            ' Sized so that indices 1 and 2 line up with ProgressBar1 and ProgressBar2. Index 0 is
            ' unused.
            Dim bars(2) As Integer
            Dim best_colour As Color
            Dim other_colour As Color
            Using answers As New Answerer
                ' The Answerer timer runs this action while score is shown modally. The values are
                ' read before Button1 is pressed, because Button1 closes the screen without
                ' storing anything.
                answers.Actions("score") = Sub(f)
                                               Dim s As score = DirectCast(f, score)
                                               bars(1) = s.ProgressBar1.Value
                                               bars(2) = s.ProgressBar2.Value
                                               best_colour = s.TextBox011.ForeColor
                                               other_colour = s.TextBox021.ForeColor
                                               s.Button1.PerformClick()
                                           End Sub
                ' The recorded texts are read straight after the click. This relies on the dialog
                ' having been answered and closed by then.
                main.ScoreToolStripMenuItem.PerformClick()
                Dim shown As String = answers.TextOf("score")
                ' Texts ends each control's text with vbLf, so wrapping each expected value in
                ' line feeds matches a control's whole text, not a substring. For example, "100"
                ' must be an entire box. The three bracketed values are the default targets from
                ' fresh settings.
                For Each text As String In New String() {"(/75)", "(/150)", "(/600)", "100", "2026/01/02", "90", "2026/01/03", "1時間 2分 5秒", "older memo"}
                    Assert.Contains(vbLf & text & vbLf, shown)
                Next
            End Using
            ' 100 of 75 is capped at 100; 30 of 150 is 20.
            Assert.Equal(100, bars(1))
            ' A best of 30 against a target of 150 gives 30 / 150 = 20 percent.
            Assert.Equal(20, bars(2))
            ' Only the box holding the stage best is coloured lime.
            Assert.Equal(Color.Lime, best_colour)
            Assert.NotEqual(Color.Lime, other_colour)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReportGoesToTopOfMemo()
        FreshSettings()
        StoreRecords()
        Dim s As New score
        s.Show()
        Try
            ' The memo tab is selected first, as a user would do, before pressing the report
            ' button.
            s.TabControl1.SelectedTab = s.TabPage2
            s.Button4.PerformClick()
            ' The report is put before the existing memo: it starts with a newline and a heading,
            ' and the old memo survives at the very end after a dashed line.
            Assert.StartsWith(vbNewLine & "------------[ トレーニング状況 ", s.TextBox1.Text)
            ' This is the stage 1 row: rank 1, best 100 with its date, previous 90 with its date,
            ' and the 3725-second total formatted as hours, minutes and seconds.
            Assert.Contains(vbNewLine & "     1      100  2026/01/02    90  2026/01/03  1時間 2分 5秒" & vbNewLine, s.TextBox1.Text)
            Assert.Contains("トレーニング日数：4", s.TextBox1.Text)
            Assert.EndsWith("-" & vbNewLine & "older memo", s.TextBox1.Text)
        Finally
            s.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EachClearButtonClearsItsOwnColumns()
        FreshSettings()
        StoreRecords()
        Dim s As New score
        s.Show()
        Try
            ' Each clear button changes only the boxes on screen; nothing is stored until Save.
            ' Button5 clears the best score and its date and leaves the previous-score columns
            ' alone.
            s.Button5.PerformClick()
            Assert.Equal("0", s.TextBox011.Text)
            Assert.Equal("", s.TextBox012.Text)
            Assert.Equal("90", s.TextBox015.Text)
            Assert.Equal("2026/01/03", s.TextBox013.Text)
            ' Button7 clears the previous score and its date but keeps the total time.
            s.Button7.PerformClick()
            Assert.Equal("", s.TextBox013.Text)
            Assert.Equal("0", s.TextBox015.Text)
            Assert.Equal("1時間 2分 5秒", s.TextBox014.Text)
            Assert.Equal("older memo", s.TextBox1.Text)
            s.TabControl1.SelectedTab = s.TabPage2
            ' Button6 clears only the memo; the training day count in TextBox4 stays.
            s.Button6.PerformClick()
            Assert.Equal("", s.TextBox1.Text)
            Assert.Equal("4", s.TextBox4.Text)
            s.TabControl1.SelectedTab = s.TabPage1
            ' Button3 clears the total time, TextBox3 and the day count.
            s.Button3.PerformClick()
            Assert.Equal("", s.TextBox014.Text)
            Assert.Equal("", s.TextBox3.Text)
            Assert.Equal("0", s.TextBox4.Text)
        Finally
            s.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveStoresTheBoxesAndCancelStoresNothing()
        FreshSettings()
        StoreRecords()
        Dim s As New score
        s.Show()
        ' The boxes are changed before saving: best columns cleared, total time blank and a new
        ' memo. These are the values Save must write.
        s.Button5.PerformClick()
        s.TextBox014.Text = ""
        s.TextBox1.Text = "new memo"
        Using answers As New Answerer
            ' Save shows an MSG_Form confirmation. The Answerer has no action for it, so it
            ' presses the form's AcceptButton or closes it.
            s.Button2.PerformClick()
            Assert.Contains("内容を保存しました．", answers.TextOf("MSG_Form"))
        End Using
        Assert.True(s.IsDisposed)
        ' Reload reads back what Save wrote, showing the values reached stored settings rather
        ' than staying only in memory. A blank total-time box is stored as 0.
        LanteDex.My.MySettings.Default.Reload()
        With LanteDex.My.MySettings.Default
            Assert.Equal(0, .hs1)
            Assert.Equal("", .hs1_dt)
            Assert.Equal(0, .st1_total_time)
            Assert.Equal(90, .st1_prev_score)
            Assert.Equal("new memo", .memo)
            ' A setting never changed keeps its default through Save.
            Assert.Equal("2010/01/01", .today)
        End With
        Dim cancelled As New score
        cancelled.Show()
        cancelled.TextBox011.Text = "77"
        ' Button1 closes the screen without storing, so hs1 stays at the 0 saved above rather than
        ' 77.
        cancelled.Button1.PerformClick()
        Assert.True(cancelled.IsDisposed)
        Assert.Equal(0, LanteDex.My.MySettings.Default.hs1)
    End Sub

    <Fact>
    Public Sub OptionsOkChangesNewTrainingAndTargetsAndCancelChangesNothing()
        Dim main As MDIParent1 = ShowMain()
        Try
            ' Starts at -1 so that the tab assertions also prove the action actually ran.
            Dim tab As Integer = -1
            Using answers As New Answerer
                answers.Actions("Option_Form") = Sub(f)
                                                     Dim o As Option_Form = DirectCast(f, Option_Form)
                                                     tab = o.TabControl1.SelectedIndex
                                                     o.CheckBox1.Checked = True
                                                     o.NumericUpDown1.Value = 99
                                                     ' Button2 discards the changes. The assertions below
                                                     ' show CheckBox1 drives p_op_double_speed and
                                                     ' NumericUpDown1 drives the stage 1 target, which
                                                     ' therefore stay "0" and 75.
                                                     o.Button2.PerformClick()
                                                 End Sub
                main.OptionToolStripMenuItem.PerformClick()
                ' Opened from the menu, the options start on the first tab.
                Assert.Equal(0, tab)
                Assert.Equal("0", p_op_double_speed)
                Assert.Equal(75, LanteDex.My.MySettings.Default.st1_target)

                answers.Actions("Option_Form") = Sub(f)
                                                     Dim o As Option_Form = DirectCast(f, Option_Form)
                                                     tab = o.TabControl1.SelectedIndex
                                                     o.CheckBox1.Checked = True
                                                     o.NumericUpDown1.Value = 99
                                                     ' Button1 accepts the same changes that were
                                                     ' discarded above.
                                                     o.Button1.PerformClick()
                                                 End Sub
                ' 目標スコアの変更 on the status screen opens the options at the targets.
                Dim s As New score
                s.Show()
                s.Button8.PerformClick()
                s.Close()
                ' Opened from the status screen's Button8, the options start on the second tab,
                ' index 1.
                Assert.Equal(1, tab)
            End Using
            ' OK sets both the shared variable and the stored setting; the reload confirms the
            ' setting was saved.
            Assert.Equal("1", p_op_double_speed)
            LanteDex.My.MySettings.Default.Reload()
            Assert.Equal("1", LanteDex.My.MySettings.Default.op_double_speed)
            Assert.Equal(99, LanteDex.My.MySettings.Default.st1_target)
            ' Screens opened later pick up the new values: the stage's speed checkbox,
            ' p_target_score and the status screen's target label.
            Dim training As Form1 = OpenStage(main, "ステージ１")
            Assert.True(training.CheckBox1.Checked)
            Assert.Equal(99, p_target_score)
            Dim again As New score
            again.Show()
            Assert.Equal("(/99)", again.Label016.Text)
            again.Close()
        Finally
            main.Close()
        End Try
    End Sub

End Class
