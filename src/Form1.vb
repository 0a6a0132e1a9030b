' Runs a training screen and handles its keyboard shortcuts and its startup option state. On load,
' the form saves its size and places itself beside a region p_select_Width wide. It copies the
' p_op_ option strings and the typemode setting into its check boxes and radio buttons, then calls
' set_sound_inf and FormInit. ProcessDialogKey turns arrow and function keys, alone or with Shift
' or Alt, into clicks on Button1 to Button5 or into replays of play_file, button1_file or
' button2_file through PlayBackgroundSoundFile, and sets voice_change_flg to 1 before each replay.
' Closing the form sets p_form_closed and p_form_reset to 1, and the next load sets p_form_closed
' back to 0.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Mirrors p_op_auto_answer and is checked on load only when that value is "1".
    ''' </summary>
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' RadioButton4 to RadioButton7 are checked on load for p_op_voice values "1" to "4" in that
    ''' order.
    ''' </summary>
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Maximum and Step are both set to p_op_check_time on load, so a single step fills the bar.
    ''' </summary>
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents disptime As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AV_Time As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents h_score As System.Windows.Forms.Label
    ''' <summary>
    ''' Reflects My.Settings.typemode rather than a p_op_ value.
    ''' </summary>
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
#End Region


    <System.Security.Permissions.UIPermission(System.Security.Permissions.SecurityAction.LinkDemand, Window:=System.Security.Permissions.UIPermissionWindow.AllWindows)>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ''// (1) 押されたキーとShiftキーを調べる
        If (keyData And Keys.Shift) = Keys.Shift Then
            ' Shift+Left and Shift+F11 both click Button3, and Shift+Right and Shift+F12 both
            ' click Button5. Each click is made only while the target button is enabled.
            If (keyData And Keys.KeyCode) = Keys.Left Then
                If Button3.Enabled = True Then
                    Button3.PerformClick()
                End If

            End If
            If (keyData And Keys.KeyCode) = Keys.Right Then
                If Button5.Enabled = True Then
                    Button5.PerformClick()
                End If

            End If
            If (keyData And Keys.KeyCode) = Keys.Up Then
                If Button4.Enabled = True Then Button4.PerformClick()
            End If
            ' Shift+Down does not click Button4 but replays play_file. It still runs only while
            ' Button4 is enabled.
            If (keyData And Keys.KeyCode) = Keys.Down Then
                If Button4.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(play_file)
                End If
            End If
            If (keyData And Keys.KeyCode) = Keys.F2 Then
                If Button4.Enabled = True Then Button4.PerformClick()
            End If
            If (keyData And Keys.KeyCode) = Keys.F11 Then
                If Button3.Enabled = True Then Button3.PerformClick()
            End If
            If (keyData And Keys.KeyCode) = Keys.F12 Then
                If Button5.Enabled = True Then Button5.PerformClick()
            End If

            ' Every key pressed with Shift is reported as handled, including keys that match no
            ' test above, so the base class never processes it.
            Return True

        ElseIf (keyData And Keys.Alt) = Keys.Alt Then
            ' Alt changes the Shift mapping. Alt+Left/F11 and Alt+Right/F12 replay button1_file
            ' and button2_file instead of clicking Button3 and Button5, Alt+Up/F2 replays
            ' play_file, and Alt+Down clicks Button4. Each action depends on the same button's
            ' Enabled state.
            If (keyData And Keys.KeyCode) = Keys.Left Then
                If Button3.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(button1_file)
                End If
            End If
            If (keyData And Keys.KeyCode) = Keys.Right Then
                If Button5.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(button2_file)
                End If
            End If
            If (keyData And Keys.KeyCode) = Keys.Up Then
                If Button4.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(play_file)
                End If
            End If
            If (keyData And Keys.KeyCode) = Keys.Down Then
                If Button4.Enabled = True Then Button4.PerformClick()
            End If
            If (keyData And Keys.KeyCode) = Keys.F2 Then
                If Button4.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(play_file)
                End If
            End If
            If (keyData And Keys.KeyCode) = Keys.F11 Then
                If Button3.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(button1_file)
                End If
            End If
            If (keyData And Keys.KeyCode) = Keys.F12 Then
                If Button5.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(button2_file)
                End If
            End If
            ' As with Shift, any key pressed with Alt is consumed here.
            Return True
        Else
            ' Without a modifier, Left and Right click Button1 and Button2 with no Enabled check.
            ' Only the four arrow keys are consumed in this branch.
            If (keyData And Keys.KeyCode) = Keys.Left Then
                Button1.PerformClick()
                Return True
            End If
            If (keyData And Keys.KeyCode) = Keys.Right Then
                Button2.PerformClick()
                Return True
            End If
            If (keyData And Keys.KeyCode) = Keys.Up Then
                If Button4.Enabled = True Then Button4.PerformClick()
                Return True
            End If
            ' Down replays play_file rather than clicking, the same as Shift+Down.
            If (keyData And Keys.KeyCode) = Keys.Down Then
                If Button4.Enabled = True Then
                    voice_change_flg = 1
                    PlayBackgroundSoundFile(play_file)
                End If
                Return True
            End If
        End If

        ' Unmatched keys without a modifier, such as Tab or F2, go to the base handler for normal
        ' dialog navigation.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The size is captured at load time, before FormInit runs.
        p_Form1_Width = Me.Width
        p_Form1_Height = Me.Height
        ' Places the form at the top edge, just right of a region p_select_Width wide. With
        ' p_select_Width at 300, the left edge is at x 301.
        Me.Location = New System.Drawing.Point(p_select_Width + 1, 0)
        ' Cleared here so that the value FormClosed sets shows only that the form has closed.
        p_form_closed = 0

        ' Options arrive as strings. A p_op_voice value outside "1" to "4" checks none of these
        ' buttons and leaves the radio buttons as designed.
        If p_op_voice = "1" Then
            Me.RadioButton4.Checked = True
        End If

        If p_op_voice = "2" Then
            Me.RadioButton5.Checked = True
        End If

        If p_op_voice = "3" Then
            Me.RadioButton6.Checked = True
        End If

        If p_op_voice = "4" Then
            Me.RadioButton7.Checked = True
        End If

        ' Each check box is set explicitly to True or False, so only the exact string "1" turns an
        ' option on.
        If p_op_double_speed = "1" Then
            Me.CheckBox1.Checked = True
        Else
            Me.CheckBox1.Checked = False
        End If

        If p_op_no_timer = "1" Then
            Me.CheckBox2.Checked = True
        Else
            Me.CheckBox2.Checked = False
        End If

        If p_op_answer = "1" Then
            Me.CheckBox3.Checked = True
        Else
            Me.CheckBox3.Checked = False
        End If

        If p_op_no_check = "1" Then
            Me.CheckBox4.Checked = True
        Else
            Me.CheckBox4.Checked = False
        End If

        ' With p_op_check_time at 10, the label reads "/10" and the bar's Maximum and Step are
        ' both 10, so one PerformStep fills it. check_time_val keeps the same limit.
        Me.Label10.Text = "/" & p_op_check_time
        Me.ProgressBar2.Maximum = p_op_check_time
        Me.ProgressBar2.Step = p_op_check_time
        Me.check_time_val = p_op_check_time

        If p_op_auto_answer = "1" Then
            Me.CheckBox5.Checked = True
        Else
            Me.CheckBox5.Checked = False
        End If

        If p_op_hint = "1" Then
            Me.CheckBox7.Checked = True
        Else
            Me.CheckBox7.Checked = False
        End If

        If p_op_phonetic = "1" Then
            Me.CheckBox6.Checked = True
        Else
            Me.CheckBox6.Checked = False
        End If

        If My.Settings.typemode = "1" Then
            Me.CheckBox8.Checked = True
        Else
            Me.CheckBox8.Checked = False
        End If

        ' This state is reset on each load.
        p_stage_final = False
        voice_flip_flg = 0

        set_sound_inf()
        ' All option controls are already set when FormInit runs, which happens after
        ' set_sound_inf.
        Call FormInit()
        ' Sets the parent's status bar caption, which labels the total training time for this
        ' session.
        MDIParent1.ToolStripStatusLabel.Text = "今回のトレーニング合計時間："
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Both flags are set to 1 on close. Form1_Load sets p_form_closed back to 0 but does not
        ' change p_form_reset.
        p_form_closed = 1
        p_form_reset = 1

    End Sub

End Class
