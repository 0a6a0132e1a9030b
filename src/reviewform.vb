''' <summary>
''' Runs a listening drill over pairs of words held in the shared p_review_* arrays, three pairs to
''' a page. A recorded voice speaks one word of a pair, and the user picks the left or right box.
''' set_buttons redraws the page from index start_num, and the Set*Left/Set*Right methods colour
''' each word's marked letters. A start button puts its row into practice mode, which is marked only
''' by its caption "練習中"; exercise* then picks a random side into terget_no and plays it, and check*
''' or the arrow keys in ProcessDialogKey judge the answer and update the streak counter.
''' set_voice_sw picks the voice folder before each playback.
''' </summary>
Public Class ReviewForm

    ''' <summary>
    ''' Scratch value shared by all six Set* methods. Each one overwrites it with the length of its
    ''' own spelling and uses it only to offset the phonetic highlight, so its value means nothing
    ''' between calls.
    ''' </summary>
    Dim spell_leng As Integer   '全綴名の長さ
    ''' <summary>
    ''' Index into the p_review_* arrays of the first row on the current page. Rows 2 and 3 use
    ''' start_num + 1 and start_num + 2, and paging keeps it at (page_num - 1) * 3 + 1, so page 2
    ''' starts at 4.
    ''' </summary>
    Dim start_num As Integer    '最初の配列番号
    ''' <summary>
    ''' Current page, counted from 1; the previous and next handlers change it by one and derive
    ''' start_num from it.
    ''' </summary>
    Dim page_num As Integer     'ページ数
    ''' <summary>
    ''' Ceiling of p_fail_count / 3, computed once on load and only shown through Label7; the paging
    ''' handlers compare p_fail_count directly instead of reading it.
    ''' </summary>
    Dim page_total As Integer   '表示ぺージ数

    ''' <summary>
    ''' Side of the word last picked by exercise*, 1 for left and 2 for right. check* compare the
    ''' chosen side with it and the replay buttons reuse it, so after a wrong answer it stays the
    ''' same until a correct answer draws a new one.
    ''' </summary>
    Dim terget_no As Integer    '発音する位置
    ''' <summary>
    ''' Voice folder for the next playback, set by set_voice_sw: 1 selects voice/woman and 2 selects
    ''' voice/man. The right-click and repeat handlers invert this mapping to play the other voice.
    ''' </summary>
    Dim terget_sw As Integer    '発音する男女スイッチ

    ''' <summary>
    ''' Current streak of correct answers shown in Label10; count_up wraps it to 0 at 10000.
    ''' </summary>
    Dim correct_no As Integer   '連続正解数
    ''' <summary>
    ''' Set by a wrong answer; the next count_up then restarts the streak at 0 instead of adding
    ''' one, and clears the flag.
    ''' </summary>
    Dim failure_flg As Boolean  '不正解フラグ

    ''' <summary>
    ''' Colour switch read by every Set* method: True paints the marked letters Lime and False
    ''' paints them LightSalmon. Callers set it right before each Set* call.
    ''' </summary>
    Dim green_flg As Boolean ' 緑色にするか？

    ''' <summary>
    ''' Toggle used only in alternating voice mode: 0 means the next voice is 1 (woman) and 1 means
    ''' it is 2 (man). set_buttons resets it to 0, so in that mode each redraw starts with the
    ''' woman's voice.
    ''' </summary>
    Dim voice_flip_flg As Integer   '"交互"用切り替えフラグ

    ''' <summary>
    ''' One generator serves both the side choice and the random voice choice; Next(1, 3) excludes
    ''' 3, so it yields only 1 or 2.
    ''' </summary>
    Dim rand_no As New Random


    ''' <summary>
    ''' Draws page 1 and sets up paging. page_total is a ceiling division: p_fail_count 7 gives (7 +
    ''' 2) \ 3 = 3 pages, 6 gives 2, and 0 gives 0. Next is enabled only when there are more than
    ''' three entries, because page 1 already shows indices 1 to 3.
    ''' </summary>
    Private Sub ReviewForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        start_num = 1
        ' start_num must be set before set_buttons, which reads every row from it.
        set_buttons()
        page_num = 1
        page_total = (p_fail_count + 2) \ 3
        ' Button7_Click also stops advancing at page 10, so the shown total agrees with the pages
        ' that can be reached.
        If page_total > 10 Then
            Label7.Text = "10"      '10ページを超えるときは10に固定
        Else
            Label7.Text = CStr(page_total)
        End If
        Label6.Text = CStr(page_num)
        Button8.Enabled = False
        If p_fail_count > 3 Then
            Button7.Enabled = True  '次へ 有効
        Else
            Button7.Enabled = False  '次へ 無効
        End If

    End Sub

    ''' <summary>
    ''' Closing raises FormClosed, which clears p_review_opened.
    ''' </summary>
    Private Sub ButtonCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCL.Click
        Close()
    End Sub

    ''' <summary>
    ''' Runs however the form is closed, through ButtonCL or through the window's own close box.
    ''' </summary>
    Private Sub review_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        p_review_opened = "0"  'formが閉じたら0にする

    End Sub

    '男女人同時に再生
    '復習用にもどす
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' A left-click plays word 1 of the top row in the voice that set_voice_sw picks. Entries
        ' are addressed as (row index, side), where side 1 is the left word and side 2 the right.
        ' The five handlers below repeat this for each row and side, at start_num, start_num + 1
        ' or start_num + 2.
        set_voice_sw()
        Dim PlayFile As String
        If terget_sw = 1 Then
            PlayFile = "voice/woman/1X/" & p_review_file_name(start_num, 1)
        Else
            PlayFile = "voice/man/1X/" & p_review_file_name(start_num, 1)
        End If
        ' In alternating mode set_voice_sw flips on every call, so pressing the same word button
        ' twice plays it in the two voices in turn.
        My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Right word of the top row, at side 2.
        set_voice_sw()
        Dim PlayFile As String
        If terget_sw = 1 Then
            PlayFile = "voice/woman/1X/" & p_review_file_name(start_num, 2)
        Else
            PlayFile = "voice/man/1X/" & p_review_file_name(start_num, 2)
        End If
        My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Second row uses index start_num + 1.
        set_voice_sw()
        Dim PlayFile As String
        If terget_sw = 1 Then
            PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 1, 1)
        Else
            PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 1, 1)
        End If
        My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        set_voice_sw()
        Dim PlayFile As String
        If terget_sw = 1 Then
            PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 1, 2)
        Else
            PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 1, 2)
        End If
        My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' Third row uses index start_num + 2.
        set_voice_sw()
        Dim PlayFile As String
        If terget_sw = 1 Then
            PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 2, 1)
        Else
            PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 2, 1)
        End If
        My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        set_voice_sw()
        Dim PlayFile As String
        If terget_sw = 1 Then
            PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 2, 2)
        Else
            PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 2, 2)
        End If
        My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
    End Sub


    '右クリック　異性再生
    Private Sub Button11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button11.MouseDown
        ' A right-click plays the same word in the other voice, because the folders are swapped
        ' here and terget_sw 1 selects voice/man. set_voice_sw is still called first, so in
        ' alternating mode this also advances the toggle.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            set_voice_sw()
            Dim PlayFile As String
            If terget_sw = 1 Then
                PlayFile = "voice/man/1X/" & p_review_file_name(start_num, 1)
            Else
                PlayFile = "voice/woman/1X/" & p_review_file_name(start_num, 1)
            End If
            My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    Private Sub Button12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button12.MouseDown
        ' Same opposite-voice play for the right word of the top row.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            set_voice_sw()
            Dim PlayFile As String
            If terget_sw = 1 Then
                PlayFile = "voice/man/1X/" & p_review_file_name(start_num, 2)
            Else
                PlayFile = "voice/woman/1X/" & p_review_file_name(start_num, 2)
            End If
            My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    Private Sub Button21_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button21.MouseDown
        ' Opposite-voice play for the left word of row 2, at start_num + 1.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            set_voice_sw()
            Dim PlayFile As String
            If terget_sw = 1 Then
                PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 1, 1)
            Else
                PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 1, 1)
            End If
            My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
        End If

    End Sub

    Private Sub Button22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button22.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            set_voice_sw()
            Dim PlayFile As String
            If terget_sw = 1 Then
                PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 1, 2)
            Else
                PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 1, 2)
            End If
            My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    Private Sub Button31_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button31.MouseDown
        ' Opposite-voice play for row 3, at start_num + 2.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            set_voice_sw()
            Dim PlayFile As String
            If terget_sw = 1 Then
                PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 2, 1)
            Else
                PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 2, 1)
            End If
            My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    Private Sub Button32_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button32.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            set_voice_sw()
            Dim PlayFile As String
            If terget_sw = 1 Then
                PlayFile = "voice/man/1X/" & p_review_file_name(start_num + 2, 2)
            Else
                PlayFile = "voice/woman/1X/" & p_review_file_name(start_num + 2, 2)
            End If
            My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    '意味表示
    Private Sub RichTextBox11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox11.MouseDown
        ' A right-click on a word box copies that word's p_review_mean entry into the shared
        ' p_mean and then shows xmsg modally, so p_mean must be set first. The dialog sits at a
        ' fixed offset from the form: +16 for the left column and +244 for the right, with rows at
        ' +78, +170 and +262, a step of 92 pixels.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            p_mean = p_review_mean(start_num, 1)
            Dim xmsg As New xmsg
            xmsg.Left = Me.Left + 16
            xmsg.Top = Me.Top + 78
            xmsg.ShowDialog()
            ' ShowDialog returns only after the dialog closes, so it can be disposed at once; a
            ' form shown modally is not disposed automatically when it closes.
            xmsg.Dispose()
        End If
    End Sub

    Private Sub RichTextBox12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox12.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            p_mean = p_review_mean(start_num, 2)
            Dim xmsg As New xmsg
            xmsg.Left = Me.Left + 244
            xmsg.Top = Me.Top + 78
            xmsg.ShowDialog()
            xmsg.Dispose()
        End If
    End Sub

    Private Sub RichTextBox21_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox21.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Row 2 uses index start_num + 1 and a top offset of +170.
            p_mean = p_review_mean(start_num + 1, 1)
            Dim xmsg As New xmsg
            xmsg.Left = Me.Left + 16
            xmsg.Top = Me.Top + 170
            xmsg.ShowDialog()
            xmsg.Dispose()
        End If

    End Sub

    Private Sub RichTextBox22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox22.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            p_mean = p_review_mean(start_num + 1, 2)
            Dim xmsg As New xmsg
            xmsg.Left = Me.Left + 244
            xmsg.Top = Me.Top + 170
            xmsg.ShowDialog()
            xmsg.Dispose()
        End If
    End Sub

    Private Sub RichTextBox31_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox31.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Row 3 uses index start_num + 2 and a top offset of +262.
            p_mean = p_review_mean(start_num + 2, 1)
            Dim xmsg As New xmsg
            xmsg.Left = Me.Left + 16
            xmsg.Top = Me.Top + 262
            xmsg.ShowDialog()
            xmsg.Dispose()
        End If
    End Sub

    Private Sub RichTextBox32_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RichTextBox32.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            p_mean = p_review_mean(start_num + 2, 2)
            Dim xmsg As New xmsg
            xmsg.Left = Me.Left + 244
            xmsg.Top = Me.Top + 262
            xmsg.ShowDialog()
            xmsg.Dispose()
        End If
    End Sub



    ''' <summary>
    ''' Rebuilds the whole page from start_num and returns every row to its idle state. This is also
    ''' how practice ends (Button15/25/35) and how paging redraws. Row 1 is always drawn; rows 2 and
    ''' 3 are drawn only if their left file name is non-empty, otherwise their controls are disabled
    ''' and hidden, so a last page with one or two entries shows only those rows. It ends by zeroing
    ''' the streak and the voice toggle.
    ''' </summary>
    Public Sub set_buttons()

        RichTextBox11.Text = ""
        RichTextBox12.Text = ""
        Button11.Text = ""
        Button12.Text = ""
        ' The images come from Bitmap.FromFile, which keeps the file open until the bitmap is
        ' disposed, so the old image is disposed before its reference is dropped.
        If Not Button11.Image Is Nothing Then Button11.Image.Dispose()
        Button11.Image = Nothing
        If Not Button12.Image Is Nothing Then Button12.Image.Dispose()
        Button12.Image = Nothing
        RichTextBox21.Text = ""
        RichTextBox22.Text = ""
        Button21.Text = ""
        Button22.Text = ""
        If Not Button21.Image Is Nothing Then Button21.Image.Dispose()
        Button21.Image = Nothing
        If Not Button22.Image Is Nothing Then Button22.Image.Dispose()
        Button22.Image = Nothing
        RichTextBox31.Text = ""
        RichTextBox32.Text = ""
        Button31.Text = ""
        Button32.Text = ""
        If Not Button31.Image Is Nothing Then Button31.Image.Dispose()
        Button31.Image = Nothing
        If Not Button32.Image Is Nothing Then Button32.Image.Dispose()
        Button32.Image = Nothing

        ' Rows 2 and 3 are first enabled and shown unconditionally; the file-name checks further
        ' down turn them off again when the page has no entry there.
        Button3.Enabled = True
        Button4.Enabled = True
        Button21.Enabled = True
        Button22.Enabled = True
        RichTextBox21.Enabled = True
        RichTextBox22.Enabled = True
        RichTextBox21.Visible = True
        RichTextBox22.Visible = True

        Button5.Enabled = True
        Button6.Enabled = True
        Button31.Enabled = True
        Button32.Enabled = True
        RichTextBox31.Enabled = True
        RichTextBox32.Enabled = True
        RichTextBox31.Visible = True
        RichTextBox32.Visible = True

        ' In the idle state only the start buttons are enabled; the replay (x4) and end (x5)
        ' buttons are enabled by the matching start handler.
        Button13.Enabled = True
        Button14.Enabled = False
        Button15.Enabled = False
        Button23.Enabled = True
        Button24.Enabled = False
        Button25.Enabled = False
        Button33.Enabled = True
        Button34.Enabled = False
        Button35.Enabled = False


        ' The start captions double as the practice-state flag: every handler tests for "練習中", so
        ' restoring this caption is what takes a row out of practice.
        Button13.Text = "練習開始♪"
        Button23.Text = "練習開始♪"
        Button33.Text = "練習開始♪"
        ' green_flg is set before each Set call because the Set methods read it; on a fresh draw
        ' all marked letters are green.
        green_flg = True
        Set1Left()
        green_flg = True
        Set1Right()

        Button11.Text = p_review_hint(start_num, 1) & "♪"
        Button12.Text = p_review_hint(start_num, 2) & "♪"
        ' An empty image name means no picture; Bitmap.FromFile throws if a named file is missing
        ' under image/.
        If p_review_mouth_image(start_num, 1) <> "" Then
            Button11.Image = Bitmap.FromFile("image/" & p_review_mouth_image(start_num, 1))
        End If
        If p_review_mouth_image(start_num, 2) <> "" Then
            Button12.Image = Bitmap.FromFile("image/" & p_review_mouth_image(start_num, 2))
        End If

        '行2
        If p_review_file_name(start_num + 1, 1) <> "" Then

            green_flg = True
            Set2Left()
            green_flg = True
            Set2Right()
            Button21.Text = p_review_hint(start_num + 1, 1) & "♪"
            Button22.Text = p_review_hint(start_num + 1, 2) & "♪"
            If p_review_mouth_image(start_num + 1, 1) <> "" Then
                Button21.Image = Bitmap.FromFile("image/" & p_review_mouth_image(start_num + 1, 1))
            End If
            If p_review_mouth_image(start_num + 1, 2) <> "" Then
                Button22.Image = Bitmap.FromFile("image/" & p_review_mouth_image(start_num + 1, 2))
            End If
        Else
            ' With no entry at start_num + 1, row 2 is disabled and hidden and its start button is
            ' turned off, so practice cannot begin on an empty row. Only the left file name is
            ' tested; the right side's data is read with no check of its own.
            Button3.Enabled = False
            Button4.Enabled = False
            Button21.Enabled = False
            Button22.Enabled = False
            RichTextBox21.Enabled = False
            RichTextBox22.Enabled = False
            RichTextBox21.Visible = False
            RichTextBox22.Visible = False
            Button23.Enabled = False

        End If

        '行3
        If p_review_file_name(start_num + 2, 1) <> "" Then
            green_flg = True
            Set3Left()
            green_flg = True
            Set3Right()
            Button31.Text = p_review_hint(start_num + 2, 1) & "♪"
            Button32.Text = p_review_hint(start_num + 2, 2) & "♪"
            If p_review_mouth_image(start_num + 2, 1) <> "" Then
                Button31.Image = Bitmap.FromFile("image/" & p_review_mouth_image(start_num + 2, 1))
            End If
            If p_review_mouth_image(start_num + 2, 2) <> "" Then
                Button32.Image = Bitmap.FromFile("image/" & p_review_mouth_image(start_num + 2, 2))
            End If
        Else
            ' Same handling for row 3 at start_num + 2.
            Button5.Enabled = False
            Button6.Enabled = False
            Button31.Enabled = False
            Button32.Enabled = False
            RichTextBox31.Enabled = False
            RichTextBox32.Enabled = False
            RichTextBox31.Visible = False
            RichTextBox32.Visible = False
            Button33.Enabled = False

        End If

        ' reset_count also clears failure_flg, so a miss made before the redraw does not zero the
        ' first correct answer afterwards.
        reset_count()

        ' With alternating voices, the next playback after a redraw uses the woman's voice.
        voice_flip_flg = 0

    End Sub


    ''' <summary>
    ''' Moves to the next page. Any row still in practice is ended first by clicking its end button,
    ''' which itself runs set_buttons; the page is then drawn again below for the new start_num.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Button13.Text = "練習中" Then
            Button15.PerformClick()
        End If
        If Button23.Text = "練習中" Then
            Button25.PerformClick()
        End If
        If Button33.Text = "練習中" Then
            Button35.PerformClick()
        End If

        page_num = page_num + 1
        Label6.Text = CStr(page_num)
        ' For example, page_num 3 gives start_num 7, so the rows show indices 7, 8 and 9.
        start_num = (page_num - 1) * 3 + 1
        set_buttons()
        Button8.Enabled = True      '前へ　有効
        ' Next stays available only if entries exist beyond this page and the page is at most 9,
        ' so the last reachable page is 10 (indices 28 to 30). With p_fail_count 7, page 2 keeps
        ' Next on (7 > 6), and page 3 turns it off (7 > 9 is false).
        If p_fail_count > (page_num * 3) And page_num <= 9 Then
            Button7.Enabled = True  '次へ 有効
        Else
            Button7.Enabled = False  '次へ 無効
        End If
    End Sub

    ''' <summary>
    ''' Moves back one page after ending any practice in progress. Next is always re-enabled,
    ''' because the page just left lies after this one.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Button13.Text = "練習中" Then
            Button15.PerformClick()
        End If
        If Button23.Text = "練習中" Then
            Button25.PerformClick()
        End If
        If Button33.Text = "練習中" Then
            Button35.PerformClick()
        End If

        page_num = page_num - 1
        Label6.Text = CStr(page_num)
        start_num = (page_num - 1) * 3 + 1
        set_buttons()
        If page_num = 1 Then
            Button8.Enabled = False     '前へ　無効
        Else
            Button8.Enabled = True      '前へ　有効
        End If
        Button7.Enabled = True          '次へ　有効
    End Sub


    ''' <summary>
    ''' Starts the drill on row 1. The other start buttons are disabled so only one row practises at
    ''' a time, the streak is cleared, and exercise1 plays the first prompt. A second click during
    ''' practice returns at once, so it cannot redraw the target.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click  '練習開始
        If Button13.Text = "練習中" Then
            Exit Sub
        End If

        Button13.Text = "練習中"
        Button23.Enabled = False
        Button33.Enabled = False
        Button14.Enabled = True
        Button15.Enabled = True
        reset_count()
        failure_flg = False
        exercise1()
        Exit Sub
    End Sub


    ''' <summary>
    ''' The left box of row 1 answers side 1; check11 ignores the click unless row 1 is in practice.
    ''' </summary>
    Private Sub RichTextBox11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox11.Click
        check11()

    End Sub

    ''' <summary>
    ''' The right box of row 1 answers side 2.
    ''' </summary>
    Private Sub RichTextBox12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox12.Click
        check12()
    End Sub

    ''' <summary>
    ''' Replays the current target of row 1 without drawing a new one. terget_no stays the same, but
    ''' set_voice_sw may change the voice in random or alternating mode.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.Click
        'サウンドファイルを再生するプログラム
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num, terget_no), AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    ''' <summary>
    ''' A right-click replays the target in the other voice, the same as the Down arrow.
    ''' </summary>
    Private Sub Button14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            repeat_sw1()
        End If
    End Sub


    'サブルーチンにして外からも呼べる
    Public Sub repeat_sw1()
        ' Plays the current target of row 1 in the voice opposite to the one set_voice_sw picks;
        ' ProcessDialogKey calls it for the Down arrow.
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num, terget_no), AudioPlayMode.Background)    '再生開始
        End If
    End Sub


    ''' <summary>
    ''' Row 2 version of Button13_Click; it locks rows 1 and 3 and prompts through exercise2.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click  '練習開始
        If Button23.Text = "練習中" Then
            Exit Sub
        End If
        Button23.Text = "練習中"
        Button13.Enabled = False
        Button33.Enabled = False
        Button24.Enabled = True
        Button25.Enabled = True
        reset_count()
        failure_flg = False
        exercise2()
    End Sub

    Private Sub RichTextBox21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox21.Click
        ' Answers side 1 for row 2.
        check21()

    End Sub

    Private Sub RichTextBox22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox22.Click
        check22()

    End Sub

    ''' <summary>
    ''' Replays the current target of row 2, at index start_num + 1.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button24.Click
        'サウンドファイルを再生するプログラム
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num + 1, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num + 1, terget_no), AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    Private Sub Button24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button24.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            repeat_sw2()
        End If
    End Sub

    ''' <summary>
    ''' Opposite-voice replay for row 2, also reached from the Down arrow.
    ''' </summary>
    Public Sub repeat_sw2()
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num + 1, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num + 1, terget_no), AudioPlayMode.Background)    '再生開始
        End If
    End Sub


    ''' <summary>
    ''' Row 3 version of Button13_Click; it locks rows 1 and 2 and prompts through exercise3.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click       '練習開始
        If Button33.Text = "練習中" Then
            Exit Sub
        End If
        Button33.Text = "練習中"
        Button13.Enabled = False
        Button23.Enabled = False
        Button34.Enabled = True
        Button35.Enabled = True
        reset_count()
        failure_flg = False
        exercise3()

    End Sub

    Private Sub RichTextBox31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox31.Click
        check31()

    End Sub

    Private Sub RichTextBox32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox32.Click
        check32()

    End Sub

    ''' <summary>
    ''' Replays the current target of row 3, at index start_num + 2.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button34.Click
        'サウンドファイルを再生するプログラム
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num + 2, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num + 2, terget_no), AudioPlayMode.Background)    '再生開始
        End If
    End Sub

    Private Sub Button34_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button34.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            repeat_sw3()
        End If
    End Sub


    ''' <summary>
    ''' Opposite-voice replay for row 3, also reached from the Down arrow.
    ''' </summary>
    Public Sub repeat_sw3()
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num + 2, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num + 2, terget_no), AudioPlayMode.Background)    '再生開始
        End If
    End Sub


    ''' <summary>
    ''' Ending any row redraws the whole page through set_buttons, which restores the start
    ''' captions, re-enables the start buttons of filled rows and clears the streak.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click  '終了
        set_buttons()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click  '終了
        set_buttons()
    End Sub


    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click '終了
        set_buttons()
    End Sub


    ''' <summary>
    ''' Judges a left answer on row 1. When it is correct, the streak is counted, both words turn
    ''' green and exercise1 draws and plays a new target. When it is wrong, the streak label turns
    ''' red, only the clicked word turns salmon, the NG signal plays, and terget_no is kept, so the
    ''' same prompt stands until the right side is picked.
    ''' </summary>
    Public Sub check11()

        '発音位置が "1" だったら正解
        If Button13.Text <> "練習中" Then
            ' Clicks and Left-arrow presses outside practice on this row do nothing.
            Exit Sub
        End If

        If terget_no = 1 Then
            count_up()
            green_flg = True
            Set1Left()
            Set1Right()     '反対側を緑にする
            exercise1()
        Else
            ' failure_flg makes the next correct answer restart the streak at 0 rather than add to
            ' it.
            failure_flg = True
            Label10.ForeColor = Color.Red '文字色
            green_flg = False
            Set1Left()
            PlayBackgroundSignalFile("NG.wav")
        End If

        'フォーカスを移動する
        Button14.Focus()
    End Sub

    ''' <summary>
    ''' Mirror of check11 for the right word: correct means terget_no is 2, and a miss colours only
    ''' the right box.
    ''' </summary>
    Public Sub check12()

        '発音位置が "2" だったら正解
        If Button13.Text <> "練習中" Then
            Exit Sub
        End If

        If terget_no = 2 Then
            count_up()
            green_flg = True
            Set1Left()      '反対側を緑にする
            Set1Right()
            exercise1()
        Else
            failure_flg = True
            Label10.ForeColor = Color.Red '文字色
            green_flg = False
            Set1Right()
            PlayBackgroundSignalFile("NG.wav")
        End If

        'フォーカスを移動する
        Button14.Focus()

    End Sub


    ''' <summary>
    ''' Row 2 version of check11, guarded by Button23's caption and prompting again through
    ''' exercise2.
    ''' </summary>
    Public Sub check21()
        If Button23.Text <> "練習中" Then
            Exit Sub
        End If
        If terget_no = 1 Then
            count_up()
            green_flg = True
            Set2Left()
            Set2Right()     '反対側を緑にする
            exercise2()
        Else
            failure_flg = True
            Label10.ForeColor = Color.Red '文字色
            green_flg = False
            Set2Left()
            PlayBackgroundSignalFile("NG.wav")
        End If
        Button24.Focus()
    End Sub


    ''' <summary>
    ''' Row 2 version of check12.
    ''' </summary>
    Public Sub check22()
        If Button23.Text <> "練習中" Then
            Exit Sub
        End If

        If terget_no = 2 Then
            count_up()
            green_flg = True
            Set2Left()
            Set2Right()
            exercise2()
        Else
            failure_flg = True
            Label10.ForeColor = Color.Red '文字色
            green_flg = False
            Set2Right()
            PlayBackgroundSignalFile("NG.wav")
        End If
        Button24.Focus()

    End Sub


    ''' <summary>
    ''' Row 3 version of check11, guarded by Button33's caption and prompting again through
    ''' exercise3.
    ''' </summary>
    Public Sub check31()
        If Button33.Text <> "練習中" Then
            Exit Sub
        End If
        If terget_no = 1 Then
            count_up()
            green_flg = True
            Set3Left()
            Set3Right()     '反対側を緑にする
            exercise3()
        Else
            failure_flg = True
            Label10.ForeColor = Color.Red '文字色
            green_flg = False
            Set3Left()
            PlayBackgroundSignalFile("NG.wav")
        End If
        Button34.Focus()
    End Sub


    ''' <summary>
    ''' Row 3 version of check12.
    ''' </summary>
    Public Sub check32()
        If Button33.Text <> "練習中" Then
            Exit Sub
        End If
        If terget_no = 2 Then
            count_up()
            green_flg = True
            Set3Left()
            Set3Right()     '反対側を緑にする
            exercise3()
        Else
            failure_flg = True
            Label10.ForeColor = Color.Red '文字色
            green_flg = False
            Set3Right()
            PlayBackgroundSignalFile("NG.wav")
        End If
        Button34.Focus()

    End Sub


    ''' <summary>
    ''' Draws a new target side for row 1 and plays it. Next(1, 3) returns 1 or 2 with equal chance,
    ''' so the same side may come up several times in a row. The voice is chosen after the side is
    ''' drawn, and the file is p_review_file_name at (start_num, side).
    ''' </summary>
    Public Sub exercise1()

        terget_no = rand_no.Next(1, 3)
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num, terget_no), AudioPlayMode.Background)    '再生開始
        End If


    End Sub


    ''' <summary>
    ''' Same prompt for row 2, from index start_num + 1.
    ''' </summary>
    Public Sub exercise2()
        terget_no = rand_no.Next(1, 3)
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num + 1, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num + 1, terget_no), AudioPlayMode.Background)    '再生開始
        End If
    End Sub


    ''' <summary>
    ''' Same prompt for row 3, from index start_num + 2.
    ''' </summary>
    Public Sub exercise3()
        terget_no = rand_no.Next(1, 3)
        set_voice_sw()
        If terget_sw = 1 Then
            My.Computer.Audio.Play("voice/woman/1X/" & p_review_file_name(start_num + 2, terget_no), AudioPlayMode.Background)    '再生開始
        Else
            My.Computer.Audio.Play("voice/man/1X/" & p_review_file_name(start_num + 2, terget_no), AudioPlayMode.Background)    '再生開始
        End If

    End Sub

    '左
    Public Sub Set1Left()

        ' Draws the left word of row 1 as "spelling [phonetic]" and colours it. Traced with
        ' spelling "cat" and phonetic "kæt", the text is "cat [kæt]", 3 + 3 + 3 = 9 characters.
        RichTextBox11.Text = ""
        '前半部分の処理
        spell_leng = p_review_spell(start_num, 1).Length
        RichTextBox11.Text = p_review_spell(start_num, 1) & " [" & p_review_phonetic(start_num, 1) & "]"

        RichTextBox11.SelectionStart = 0
        ' The length is spelling + phonetic + 3 for the " [" and "]", that is, the whole text, so
        ' earlier colours are wiped to black before the marks are applied.
        RichTextBox11.SelectionLength = p_review_spell(start_num, 1).Length + p_review_phonetic(start_num, 1).Length + 3
        RichTextBox11.SelectionColor = Color.Black

        ' Spelling marks are offsets into the spelling, which starts at position 0, so they are
        ' used as they are.
        RichTextBox11.SelectionStart = p_review_spell_mark_start(start_num, 1)
        RichTextBox11.SelectionLength = p_review_spell_mark_length(start_num, 1)
        If green_flg Then
            RichTextBox11.SelectionColor = Color.Lime
        Else
            RichTextBox11.SelectionColor = Color.LightSalmon
        End If

        ' Phonetic marks are offsets within the phonetic alone; adding spell_leng + 2 skips the
        ' spelling and " [". In "cat [kæt]", phonetic offset 1 (æ) lands at 1 + 3 + 2 = 6.
        RichTextBox11.SelectionStart = p_review_phonetic_mark_start(start_num, 1) + spell_leng + 2
        RichTextBox11.SelectionLength = p_review_phonetic_mark_length(start_num, 1)
        If green_flg Then
            RichTextBox11.SelectionColor = Color.Lime
        Else
            RichTextBox11.SelectionColor = Color.LightSalmon
        End If
        ' When p_review_last_e is 1, the last letter of the spelling is coloured as well; for
        ' "cat" that is position 3 - 1 = 2.
        If p_review_last_e(start_num, 1) = 1 Then
            RichTextBox11.SelectionStart = p_review_spell(start_num, 1).Length - 1
            RichTextBox11.SelectionLength = 1
            If green_flg Then
                RichTextBox11.SelectionColor = Color.Lime
            Else
                RichTextBox11.SelectionColor = Color.LightSalmon
            End If
        End If

        ' The text is a single line, so centring the paragraph of the current selection centres
        ' the whole word.
        RichTextBox11.SelectionAlignment = HorizontalAlignment.Center

        ' The selection is collapsed before the searches; RichTextBox.Find selects the first
        ' match, and setting SelectedText then replaces that one character.
        RichTextBox11.SelectionStart = 0
        RichTextBox11.SelectionLength = 0
        ' An '@' in the text becomes "ɑ" and a '#' becomes "g", each set in a 16-point bold Lucida
        ' Sans Unicode font. Each swap is one character for one and happens after colouring, so
        ' the highlight offsets above still line up. Only the first occurrence of each is
        ' replaced.
        If RichTextBox11.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox11.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox11.SelectedText = "ɑ"
        End If
        If RichTextBox11.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox11.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox11.SelectedText = "g"
        End If


    End Sub

    '右
    Public Sub Set1Right()
        ' Same layout for the right word of row 1 (side 2). spell_leng is recomputed from this
        ' word, so the left word's length does not shift these phonetic marks.
        RichTextBox12.Text = ""


        spell_leng = p_review_spell(start_num, 2).Length
        RichTextBox12.Text = p_review_spell(start_num, 2) & " [" & p_review_phonetic(start_num, 2) & "]"

        RichTextBox12.SelectionStart = 0
        RichTextBox12.SelectionLength = p_review_spell(start_num, 2).Length + p_review_phonetic(start_num, 2).Length + 3

        RichTextBox12.SelectionColor = Color.Black

        RichTextBox12.SelectionStart = p_review_spell_mark_start(start_num, 2)
        RichTextBox12.SelectionLength = p_review_spell_mark_length(start_num, 2)
        If green_flg Then
            RichTextBox12.SelectionColor = Color.Lime
        Else
            RichTextBox12.SelectionColor = Color.LightSalmon
        End If

        RichTextBox12.SelectionStart = p_review_phonetic_mark_start(start_num, 2) + spell_leng + 2
        RichTextBox12.SelectionLength = p_review_phonetic_mark_length(start_num, 2)
        If green_flg Then
            RichTextBox12.SelectionColor = Color.Lime
        Else
            RichTextBox12.SelectionColor = Color.LightSalmon
        End If
        If p_review_last_e(start_num, 2) = 1 Then
            RichTextBox12.SelectionStart = p_review_spell(start_num, 2).Length - 1
            RichTextBox12.SelectionLength = 1
            If green_flg Then
                RichTextBox12.SelectionColor = Color.Lime
            Else
                RichTextBox12.SelectionColor = Color.LightSalmon
            End If
        End If



        RichTextBox12.SelectionAlignment = HorizontalAlignment.Center

        RichTextBox12.SelectionStart = 0
        RichTextBox12.SelectionLength = 0
        If RichTextBox12.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox12.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox12.SelectedText = "ɑ"
        End If
        If RichTextBox12.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox12.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox12.SelectedText = "g"
        End If

    End Sub

    '2行目左
    Public Sub Set2Left()
        ' Row 2 left word, from index start_num + 1, laid out and coloured the same way as
        ' Set1Left.
        RichTextBox21.Text = ""


        spell_leng = p_review_spell(start_num + 1, 1).Length
        RichTextBox21.Text = p_review_spell(start_num + 1, 1) & " [" & p_review_phonetic(start_num + 1, 1) & "]"


        RichTextBox21.SelectionStart = 0
        RichTextBox21.SelectionLength = p_review_spell(start_num + 1, 1).Length + p_review_phonetic(start_num + 1, 1).Length + 3
        RichTextBox21.SelectionColor = Color.Black

        RichTextBox21.SelectionStart = p_review_spell_mark_start(start_num + 1, 1)
        RichTextBox21.SelectionLength = p_review_spell_mark_length(start_num + 1, 1)
        If green_flg Then
            RichTextBox21.SelectionColor = Color.Lime
        Else
            RichTextBox21.SelectionColor = Color.LightSalmon
        End If

        RichTextBox21.SelectionStart = p_review_phonetic_mark_start(start_num + 1, 1) + spell_leng + 2
        RichTextBox21.SelectionLength = p_review_phonetic_mark_length(start_num + 1, 1)
        If green_flg Then
            RichTextBox21.SelectionColor = Color.Lime
        Else
            RichTextBox21.SelectionColor = Color.LightSalmon
        End If
        If p_review_last_e(start_num + 1, 1) = 1 Then
            RichTextBox21.SelectionStart = p_review_spell(start_num + 1, 1).Length - 1
            RichTextBox21.SelectionLength = 1
            If green_flg Then
                RichTextBox21.SelectionColor = Color.Lime
            Else
                RichTextBox21.SelectionColor = Color.LightSalmon
            End If
        End If

        RichTextBox21.SelectionAlignment = HorizontalAlignment.Center

        RichTextBox21.SelectionStart = 0
        RichTextBox21.SelectionLength = 0
        If RichTextBox21.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox21.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox21.SelectedText = "ɑ"
        End If
        If RichTextBox21.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox21.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox21.SelectedText = "g"
        End If
    End Sub


    ''' <summary>
    ''' Row 2 right word, from index start_num + 1, side 2.
    ''' </summary>
    Public Sub Set2Right()
        RichTextBox22.Text = ""

        spell_leng = p_review_spell(start_num + 1, 2).Length
        RichTextBox22.Text = p_review_spell(start_num + 1, 2) & " [" & p_review_phonetic(start_num + 1, 2) & "]"

        RichTextBox22.SelectionStart = 0
        RichTextBox22.SelectionLength = p_review_spell(start_num + 1, 2).Length + p_review_phonetic(start_num + 1, 2).Length + 3
        RichTextBox22.SelectionColor = Color.Black

        RichTextBox22.SelectionStart = p_review_spell_mark_start(start_num + 1, 2)
        RichTextBox22.SelectionLength = p_review_spell_mark_length(start_num + 1, 2)
        If green_flg Then
            RichTextBox22.SelectionColor = Color.Lime
        Else
            RichTextBox22.SelectionColor = Color.LightSalmon
        End If

        RichTextBox22.SelectionStart = p_review_phonetic_mark_start(start_num + 1, 2) + spell_leng + 2
        RichTextBox22.SelectionLength = p_review_phonetic_mark_length(start_num + 1, 2)
        If green_flg Then
            RichTextBox22.SelectionColor = Color.Lime
        Else
            RichTextBox22.SelectionColor = Color.LightSalmon
        End If
        If p_review_last_e(start_num + 1, 2) = 1 Then
            RichTextBox22.SelectionStart = p_review_spell(start_num + 1, 2).Length - 1
            RichTextBox22.SelectionLength = 1
            If green_flg Then
                RichTextBox22.SelectionColor = Color.Lime
            Else
                RichTextBox22.SelectionColor = Color.LightSalmon
            End If
        End If


        RichTextBox22.SelectionAlignment = HorizontalAlignment.Center

        RichTextBox22.SelectionStart = 0
        RichTextBox22.SelectionLength = 0
        If RichTextBox22.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox22.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox22.SelectedText = "ɑ"
        End If
        If RichTextBox22.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox22.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox22.SelectedText = "g"
        End If

    End Sub

    '3行目左
    Public Sub Set3Left()
        ' Row 3 left word, from index start_num + 2.
        RichTextBox31.Text = ""


        spell_leng = p_review_spell(start_num + 2, 1).Length
        RichTextBox31.Text = p_review_spell(start_num + 2, 1) & " [" & p_review_phonetic(start_num + 2, 1) & "]"

        RichTextBox31.SelectionStart = 0
        RichTextBox31.SelectionLength = p_review_spell(start_num + 2, 1).Length + p_review_phonetic(start_num + 2, 1).Length + 3
        RichTextBox31.SelectionColor = Color.Black

        RichTextBox31.SelectionStart = p_review_spell_mark_start(start_num + 2, 1)
        RichTextBox31.SelectionLength = p_review_spell_mark_length(start_num + 2, 1)
        If green_flg Then
            RichTextBox31.SelectionColor = Color.Lime
        Else
            RichTextBox31.SelectionColor = Color.LightSalmon

        End If

        RichTextBox31.SelectionStart = p_review_phonetic_mark_start(start_num + 2, 1) + spell_leng + 2
        RichTextBox31.SelectionLength = p_review_phonetic_mark_length(start_num + 2, 1)
        If green_flg Then
            RichTextBox31.SelectionColor = Color.Lime
        Else
            RichTextBox31.SelectionColor = Color.LightSalmon
        End If
        If p_review_last_e(start_num + 2, 1) = 1 Then
            RichTextBox31.SelectionStart = p_review_spell(start_num + 2, 1).Length - 1
            RichTextBox31.SelectionLength = 1
            If green_flg Then
                RichTextBox31.SelectionColor = Color.DarkGreen
                RichTextBox31.SelectionColor = Color.Lime
            Else
                RichTextBox31.SelectionColor = Color.LightSalmon
            End If
        End If

        RichTextBox31.SelectionAlignment = HorizontalAlignment.Center

        RichTextBox31.SelectionStart = 0
        RichTextBox31.SelectionLength = 0
        If RichTextBox31.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox31.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox31.SelectedText = "ɑ"
        End If
        If RichTextBox31.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox31.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox31.SelectedText = "g"
        End If
    End Sub

    '3行目右
    Public Sub Set3Right()
        ' Row 3 right word, from index start_num + 2, side 2.
        RichTextBox32.Text = ""


        spell_leng = p_review_spell(start_num + 2, 2).Length
        RichTextBox32.Text = p_review_spell(start_num + 2, 2) & " [" & p_review_phonetic(start_num + 2, 2) & "]"

        RichTextBox32.SelectionStart = 0
        RichTextBox32.SelectionLength = p_review_spell(start_num + 2, 2).Length + p_review_phonetic(start_num + 2, 2).Length + 3
        RichTextBox32.SelectionColor = Color.Black

        RichTextBox32.SelectionStart = p_review_spell_mark_start(start_num + 2, 2)
        RichTextBox32.SelectionLength = p_review_spell_mark_length(start_num + 2, 2)
        If green_flg Then
            RichTextBox32.SelectionColor = Color.Lime
        Else
            RichTextBox32.SelectionColor = Color.LightSalmon
        End If

        RichTextBox32.SelectionStart = p_review_phonetic_mark_start(start_num + 2, 2) + spell_leng + 2
        RichTextBox32.SelectionLength = p_review_phonetic_mark_length(start_num + 2, 2)
        If green_flg Then
            RichTextBox32.SelectionColor = Color.Lime
        Else
            RichTextBox32.SelectionColor = Color.LightSalmon
        End If

        If p_review_last_e(start_num + 2, 2) = 1 Then
            RichTextBox32.SelectionStart = p_review_spell(start_num + 2, 2).Length - 1
            RichTextBox32.SelectionLength = 1
            If green_flg Then
                RichTextBox32.SelectionColor = Color.Lime
            Else
                RichTextBox32.SelectionColor = Color.LightSalmon
            End If
        End If

        RichTextBox32.SelectionAlignment = HorizontalAlignment.Center

        RichTextBox32.SelectionStart = 0
        RichTextBox32.SelectionLength = 0
        If RichTextBox32.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox32.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox32.SelectedText = "ɑ"
        End If
        If RichTextBox32.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox32.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox32.SelectedText = "g"
        End If

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Zeroes the streak, shows it in the idle colour RGB(128, 128, 255) and clears failure_flg; it
    ''' runs on every page draw and whenever a row starts.
    ''' </summary>
    Public Sub reset_count()
        correct_no = 0
        Label10.Text = CStr(correct_no)
        Label10.ForeColor = Color.FromArgb(128, 128, 255)
        failure_flg = False

    End Sub


    ''' <summary>
    ''' Called only for a correct answer. After a miss the streak restarts at 0 and the flag clears,
    ''' so correct, correct, wrong, correct shows 1, 2, 0. Without a miss it adds one and wraps from
    ''' 9999 to 0.
    ''' </summary>
    Public Sub count_up()
        If failure_flg = True Then
            correct_no = 0
            Label10.Text = CStr(correct_no)
            failure_flg = False
        Else
            correct_no = correct_no + 1
            If correct_no >= 10000 Then
                correct_no = 0
            End If
            Label10.Text = CStr(correct_no)
        End If

        ' Lime replaces the red that a miss set.
        Label10.ForeColor = Color.Lime '文字色

    End Sub


    ''' <summary>
    ''' Sets terget_sw for the next playback from the voice radio buttons, tested in the order
    ''' random, alternating, woman, and otherwise man. It runs before every playback, including
    ''' replays and opposite-voice plays, so in alternating mode each sound played advances the
    ''' toggle, giving 1, 2, 1, … from the last set_buttons.
    ''' </summary>
    Public Sub set_voice_sw()
        If RadioButton3.Checked = True Then
            'ランダム
            terget_sw = rand_no.Next(1, 3)
        ElseIf RadioButton4.Checked = True Then
            '交互
            If voice_flip_flg = 0 Then
                terget_sw = 1
                voice_flip_flg = 1
            Else
                terget_sw = 2
                voice_flip_flg = 0
            End If
        ElseIf RadioButton1.Checked = True Then
            '女性
            terget_sw = 1
        Else
            '男性
            terget_sw = 2
        End If
    End Sub

    ''' <summary>
    ''' Plays a file from signal/ unless the no_signal user setting is "1"; the answer checks use it
    ''' for the NG sound.
    ''' </summary>
    Sub PlayBackgroundSignalFile(ByVal wav As Object)
        If My.Settings.no_signal = "1" Then Exit Sub
        Dim PlayFile As String
        PlayFile = "signal/" & wav
        My.Computer.Audio.Play(PlayFile, AudioPlayMode.Background)    '再生開始
    End Sub


    ''' <summary>
    ''' Catches arrow keys at form level, so the drill can be run from the keyboard: Left and Right
    ''' answer like clicking the left or right box, Up replays the target, and Down plays it in the
    ''' opposite voice. Only a row whose start caption reads "練習中" reacts. Returning True marks
    ''' every key that reaches here as handled, so the base dialog-key processing never runs.
    ''' </summary>
    <System.Security.Permissions.UIPermission(System.Security.Permissions.SecurityAction.LinkDemand, Window:=System.Security.Permissions.UIPermissionWindow.AllWindows)> _
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' keyData can carry modifier flags; masking with Keys.KeyCode makes a key such as
        ' Shift+Left count as Left too.
        If (keyData And Keys.KeyCode) = Keys.Left Then
            If Button13.Text = "練習中" Then
                check11()
            End If
            If Button23.Text = "練習中" Then
                check21()
            End If
            If Button33.Text = "練習中" Then
                check31()
            End If
        End If

        If (keyData And Keys.KeyCode) = Keys.Right Then
            If Button13.Text = "練習中" Then
                check12()
            End If
            If Button23.Text = "練習中" Then
                check22()
            End If
            If Button33.Text = "練習中" Then
                check32()
            End If
        End If

        If (keyData And Keys.KeyCode) = Keys.Up Then
            If Button13.Text = "練習中" Then
                Button14.PerformClick()
            End If
            If Button23.Text = "練習中" Then
                Button24.PerformClick()
            End If
            If Button33.Text = "練習中" Then
                Button34.PerformClick()
            End If
        End If

        If (keyData And Keys.KeyCode) = Keys.Down Then
            If Button13.Text = "練習中" Then
                repeat_sw1()
            End If
            If Button23.Text = "練習中" Then
                repeat_sw2()
            End If
            If Button33.Text = "練習中" Then
                repeat_sw3()
            End If
        End If
        Return True
    End Function

End Class
