''' <summary>
''' Shows the pair asked before the current one, from p_prev_*, drawn the way ReviewForm draws a
''' row. The marks of the word that was played (p_prev_terget_sw) are lime, the other word's
''' LightSalmon.
''' </summary>
Public Class previous

    ''' <summary>
    ''' It is reused for the left pair and then the right one, so it always holds the length of the
    ''' spelling being drawn.
    ''' </summary>
    Dim spell_leng As Integer   '全綴名の長さ

    Private Sub previous_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '左
        spell_leng = p_prev_spell(1).Length
        ' The text is laid out as spelling, a space, "[", the phonetic and "]", so the phonetic
        ' starts at the spelling length plus 2.
        RichTextBox1.Text = p_prev_spell(1) & " [" & p_prev_phonetic(1) & "]"
        RichTextBox1.SelectionStart = 0
        ' The spelling, the phonetic and the three added characters make up the whole text. All of
        ' it is set to black first, so only the marked ranges below change colour.
        RichTextBox1.SelectionLength = p_prev_spell(1).Length + p_prev_phonetic(1).Length + 3
        RichTextBox1.SelectionColor = Color.Black
        RichTextBox1.SelectionStart = p_prev_spell_mark_start(1)
        RichTextBox1.SelectionLength = p_prev_spell_mark_length(1)
        If p_prev_terget_sw = 1 Then
            RichTextBox1.SelectionColor = Color.Lime
        Else
            RichTextBox1.SelectionColor = Color.LightSalmon
        End If
        ' The mark start is counted within the phonetic, so the offset is added. For example, "cat
        ' [kæt]" with mark start 1 gives 1 + 3 + 2 = 6, which selects "æ".
        RichTextBox1.SelectionStart = p_prev_phonetic_mark_start(1) + spell_leng + 2
        RichTextBox1.SelectionLength = p_prev_phonetic_mark_length(1)
        If p_prev_terget_sw = 1 Then
            RichTextBox1.SelectionColor = Color.Lime
        Else
            RichTextBox1.SelectionColor = Color.LightSalmon
        End If
        ' When the flag is 1, the last letter of the spelling is also coloured, apart from the
        ' marked range.
        If p_prev_last_e(1) = 1 Then
            RichTextBox1.SelectionStart = p_prev_spell(1).Length - 1
            RichTextBox1.SelectionLength = 1
            If p_prev_terget_sw = 1 Then
                RichTextBox1.SelectionColor = Color.Lime
            Else
                RichTextBox1.SelectionColor = Color.LightSalmon
            End If
        End If
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        RichTextBox1.SelectionStart = 0
        RichTextBox1.SelectionLength = 0
        ' Find selects only the first "@", and SelectedText swaps that one character for "ɑ". The
        ' length stays the same, so the colour offsets above remain valid, but a second "@" would
        ' stay as it is.
        If RichTextBox1.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox1.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox1.SelectedText = "ɑ"
        End If
        ' The "#" character is handled the same way, and only its first occurrence becomes "g".
        If RichTextBox1.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox1.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox1.SelectedText = "g"
        End If

        '右
        spell_leng = p_prev_spell(2).Length
        RichTextBox2.Text = p_prev_spell(2) & " [" & p_prev_phonetic(2) & "]"
        RichTextBox2.SelectionStart = 0
        RichTextBox2.SelectionLength = p_prev_spell(2).Length + p_prev_phonetic(2).Length + 3
        RichTextBox2.SelectionColor = Color.Black
        RichTextBox2.SelectionStart = p_prev_spell_mark_start(2)
        RichTextBox2.SelectionLength = p_prev_spell_mark_length(2)
        ' The right box repeats the left one's steps with index 2. Here the marks are lime only
        ' when p_prev_terget_sw is 2.
        If p_prev_terget_sw = 2 Then
            RichTextBox2.SelectionColor = Color.Lime
        Else
            RichTextBox2.SelectionColor = Color.LightSalmon
        End If
        RichTextBox2.SelectionStart = p_prev_phonetic_mark_start(2) + spell_leng + 2
        RichTextBox2.SelectionLength = p_prev_phonetic_mark_length(2)
        If p_prev_terget_sw = 2 Then
            RichTextBox2.SelectionColor = Color.Lime
        Else
            RichTextBox2.SelectionColor = Color.LightSalmon
        End If
        If p_prev_last_e(2) = 1 Then
            RichTextBox2.SelectionStart = p_prev_spell(2).Length - 1
            RichTextBox2.SelectionLength = 1
            If p_prev_terget_sw = 2 Then
                RichTextBox2.SelectionColor = Color.Lime
            Else
                RichTextBox2.SelectionColor = Color.LightSalmon
            End If
        End If
        RichTextBox2.SelectionAlignment = HorizontalAlignment.Center
        RichTextBox2.SelectionStart = 0
        RichTextBox2.SelectionLength = 0
        If RichTextBox2.Find("@", RichTextBoxFinds.None) > -1 Then
            RichTextBox2.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox2.SelectedText = "ɑ"
        End If
        If RichTextBox2.Find("#", RichTextBoxFinds.None) > -1 Then
            RichTextBox2.SelectionFont = New Font("Lucida Sans Unicode", 16, FontStyle.Bold)
            RichTextBox2.SelectedText = "g"
        End If

        '再生された単語
        If p_prev_terget_sw = 1 Then
            Label1.Text = "再生された単語"
        Else
            Label2.Text = "再生された単語"
        End If

        Button1.Text = p_prev_hint(1) & "♪"
        Button2.Text = p_prev_hint(2) & "♪"
        ' An empty name leaves the button without an image. The path is relative, so it is
        ' resolved against the current directory, and Bitmap.FromFile throws if the file is
        ' missing.
        If p_prev_mouth_image(1) <> "" Then
            Button1.Image = Bitmap.FromFile("image/" & p_prev_mouth_image(1))
        End If
        If p_prev_mouth_image(2) <> "" Then
            Button2.Image = Bitmap.FromFile("image/" & p_prev_mouth_image(2))
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The sound always comes from the 1X woman folder, whatever p_op_voice or
        ' p_op_double_speed hold. Background playback returns at once, and a new Play stops any
        ' sound still playing.
        My.Computer.Audio.Play("voice/woman/1X/" & p_prev_file_name(1), AudioPlayMode.Background)    '再生開始
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Computer.Audio.Play("voice/woman/1X/" & p_prev_file_name(2), AudioPlayMode.Background)    '再生開始
    End Sub

    Private Sub ButtonCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCL.Click
        Close()
    End Sub

    Private Sub previous_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' FormClosed runs on every way of closing the form, so the flag is cleared whether
        ' ButtonCL or the title bar closes it.
        p_prev_opened = "0"  'formが閉じたら0にする
    End Sub

End Class
