''' <summary>
''' ReviewForm over p_review_* rows as Form1's set_review_terget leaves them: rows from 1, up to
''' p_fail_count.
''' </summary>
Public Class ReviewTests

    ''' <summary>
    ''' Fills the shared p_review_* arrays with a given number of mistake rows and opens ReviewForm
    ''' on them, then checks three behaviours: paging three rows at a time, the practice streak
    ''' counter, and a right-click showing a word's meaning through xmsg. The form reads global
    ''' state, so each test builds its own rows through OpenReview and closes the form in Finally.
    ''' Answer picks check11 or check12 from the form's private terget_no, so a right or wrong pick
    ''' does not depend on which word is the target.
    ''' </summary>
    Private Shared Function OpenReview(ByVal mistakes As Integer) As ReviewForm
        ' ReDim clears the switches and file names before filling, so rows from an earlier test
        ' are dropped. Index 0 stays unused because rows start at 1.
        ReDim p_review_terget_sw(33)
        ReDim p_review_file_name(33, 2)
        For row As Integer = 1 To mistakes
            p_review_terget_sw(row) = 1
            p_review_file_name(row, 1) = "pull.wav"
            p_review_file_name(row, 2) = "bull.wav"
            p_review_spell(row, 1) = "pull" & row
            p_review_spell(row, 2) = "bull" & row
            p_review_spell_mark_length(row, 1) = 1
            p_review_spell_mark_length(row, 2) = 1
            p_review_phonetic(row, 1) = "pʊl"
            p_review_phonetic(row, 2) = "bʊl"
            p_review_hint(row, 1) = "濁らない音"
            p_review_hint(row, 2) = "濁る音"
            p_review_mouth_image(row, 1) = "a.bmp"
            p_review_mean(row, 1) = "引く" & row
            p_review_mean(row, 2) = "雄牛" & row
        Next
        ' p_fail_count holds the count as a string, so the number is converted first.
        p_fail_count = CStr(mistakes)
        Dim r As New ReviewForm
        r.Show()
        Return r
    End Function

    <Fact>
    Public Sub NextAndPreviousFollowTheMistakesAcrossPages()
        ' Seven rows fill pages of three (1–3, 4–6, 7), so Label7 reads 3 and the last page hides
        ' its second row and disables its buttons.
        Dim r As ReviewForm = OpenReview(7)
        Try
            Assert.Equal("3", r.Label7.Text)
            Assert.Equal("1", r.Label6.Text)
            Assert.StartsWith("pull1 ", r.RichTextBox11.Text)
            Assert.NotNull(r.Button11.Image)
            Assert.False(r.Button8.Enabled)
            r.Button7.PerformClick()
            Assert.Equal("2", r.Label6.Text)
            Assert.StartsWith("pull4 ", r.RichTextBox11.Text)
            Assert.StartsWith("bull6 ", r.RichTextBox32.Text)
            Assert.True(r.Button7.Enabled And r.Button8.Enabled)
            r.Button7.PerformClick()
            Assert.StartsWith("pull7 ", r.RichTextBox11.Text)
            Assert.False(r.RichTextBox21.Visible Or r.Button23.Enabled Or r.Button33.Enabled)
            Assert.False(r.Button7.Enabled)
            r.Button8.PerformClick()
            Assert.Equal("2", r.Label6.Text)
            Assert.True(r.Button7.Enabled And r.Button8.Enabled)
            r.Button8.PerformClick()
            Assert.False(r.Button8.Enabled)
        Finally
            r.Close()
        End Try
        Dim three As ReviewForm = OpenReview(3)
        Try
            Assert.Equal("1", three.Label7.Text)
            Assert.False(three.Button7.Enabled)
        Finally
            three.Close()
        End Try
    End Sub

    Private Shared Sub Answer(ByVal r As ReviewForm, ByVal right As Boolean)
        ' When terget_no is 1 the first word is the target. For example, with terget_no 2 and
        ' right True, False = True is False, so check12 is called.
        If (CInt(GetField(r, "terget_no")) = 1) = right Then
            r.check11()
        Else
            r.check12()
        End If
    End Sub

    <Fact>
    Public Sub PracticeCountsStreakAndCorrectAfterMissRestartsIt()
        Dim r As ReviewForm = OpenReview(2)
        Try
            ' Outside practice a pick counts nothing.
            r.check11()
            Assert.Equal("0", r.Label10.Text)
            r.Button13.PerformClick()
            Assert.Equal("練習中", r.Button13.Text)
            Assert.False(r.Button23.Enabled)
            Answer(r, True)
            Answer(r, True)
            Assert.Equal("2", r.Label10.Text)
            Answer(r, False)
            Assert.Equal("2", r.Label10.Text)
            Assert.Equal(Color.Red, r.Label10.ForeColor)
            ' A miss leaves the count at 2 in red. The next right answer resets it to 0 instead of
            ' adding to it.
            Answer(r, True)
            Assert.Equal("0", r.Label10.Text)
            Answer(r, True)
            Assert.Equal("1", r.Label10.Text)
            r.Button15.PerformClick()
            Assert.Equal("練習開始♪", r.Button13.Text)
            Assert.Equal("0", r.Label10.Text)
        Finally
            r.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RightClickOnWordShowsItsMeaningInXmsg()
        Dim r As ReviewForm = OpenReview(2)
        Try
            Using answers As New Answerer
                ' Row 2's second word has the meaning "雄牛2", and the assertion reads it from the
                ' xmsg text.
                CallPrivate(r, "RichTextBox22_MouseDown", r.RichTextBox22, RightClick())
                Assert.Contains("雄牛2", answers.TextOf("xmsg"))
            End Using
            ' xmsg's FormClosed is expected to have reset p_msg_opened to 0 by this point.
            Assert.Equal("0", p_msg_opened)
        Finally
            r.Close()
        End Try
    End Sub

End Class
