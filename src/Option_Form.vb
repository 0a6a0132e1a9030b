''' <summary>
''' Edits the training options, the per-stage target scores and the training-record flags. Load
''' copies Module1's p_op_* fields and several My.Settings values into the controls, then opens the
''' tab named by p_where_from. Callers set p_where_from before ShowDialog, and this form never
''' resets it. The OK button writes every control back, some to both p_op_* and My.Settings and some
''' to My.Settings alone, then saves and closes. The cancel button only closes, so p_op_* and the
''' settings keep the values they had before the form opened.
''' </summary>
Public Class Option_Form

    ''' <summary>
    ''' Fills every control from Module1's p_op_* and My.Settings, then opens the tab that the caller
    ''' asked for through p_where_from.
    ''' </summary>
    Private Sub Option_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '&&&オプション
        ' Values other than "1" to "4" check no radio button, as in Form1.
        If p_op_voice = "1" Then
            Me.RadioButton1.Checked = True
        End If

        If p_op_voice = "2" Then
            Me.RadioButton2.Checked = True
        End If

        If p_op_voice = "3" Then
            Me.RadioButton3.Checked = True
        End If

        If p_op_voice = "4" Then
            Me.RadioButton4.Checked = True
        End If

        ' Each option is "1" for on; any other value leaves the box unchecked.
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

        If p_op_auto_answer = "1" Then
            Me.CheckBox5.Checked = True
        Else
            Me.CheckBox5.Checked = False
        End If

        If p_op_phonetic = "1" Then
            Me.CheckBox6.Checked = True
        Else
            Me.CheckBox6.Checked = False
        End If

        If p_op_hint = "1" Then
            Me.CheckBox7.Checked = True
        Else
            Me.CheckBox7.Checked = False
        End If

        ' typemode and no_signal have no p_op_* copy. They are read here from My.Settings and
        ' written back only there.
        If My.Settings.typemode = "1" Then
            Me.CheckBox8.Checked = True
        Else
            Me.CheckBox8.Checked = False
        End If

        If My.Settings.no_signal = "1" Then
            Me.CheckBox9.Checked = True
        Else
            Me.CheckBox9.Checked = False
        End If

        ' Setting Value outside the control's Minimum to Maximum range raises
        ' ArgumentOutOfRangeException. A stored time beyond the designer's range therefore stops
        ' the load at this line.
        Me.NumericUpDown13.Value = p_op_check_time
        Me.NumericUpDown14.Value = p_op_answer_time

        '&&&目標スコア
        Me.NumericUpDown1.Value = My.Settings.st1_target
        ' Stage targets 1 to 12 map in order to NumericUpDown1 to NumericUpDown12. The same range
        ' rule applies to each of them.
        Me.NumericUpDown2.Value = My.Settings.st2_target
        Me.NumericUpDown3.Value = My.Settings.st3_target
        Me.NumericUpDown4.Value = My.Settings.st4_target
        Me.NumericUpDown5.Value = My.Settings.st5_target
        Me.NumericUpDown6.Value = My.Settings.st6_target
        Me.NumericUpDown7.Value = My.Settings.st7_target
        Me.NumericUpDown8.Value = My.Settings.st8_target
        Me.NumericUpDown9.Value = My.Settings.st9_target
        Me.NumericUpDown10.Value = My.Settings.st10_target
        Me.NumericUpDown11.Value = My.Settings.st11_target
        Me.NumericUpDown12.Value = My.Settings.st12_target

        '&&&トレーニング管理
        If My.Settings.TrainingMGT = "1" Then
            Me.CheckBox10.Checked = True
        Else
            Me.CheckBox10.Checked = False
        End If

        ' training_time, score_log and score_all_log are compared as numbers and saved as 1 or 0,
        ' unlike the string flags around them that use "1" and "0".
        If My.Settings.training_time = 1 Then
            Me.CheckBox11.Checked = True
        Else
            Me.CheckBox11.Checked = False
        End If

        If My.Settings.score_log = 1 Then
            Me.CheckBox12.Checked = True
        Else
            Me.CheckBox12.Checked = False
        End If

        If My.Settings.score_all_log = 1 Then
            Me.CheckBox13.Checked = True
        Else
            Me.CheckBox13.Checked = False
        End If

        If My.Settings.no_score = "1" Then
            Me.CheckBox14.Checked = True
        Else
            Me.CheckBox14.Checked = False
        End If

        ' score's 目標スコアの変更 sets "clear" and its トレーニング記録 button sets "MGT".
        If p_where_from = "clear" Then
            Me.TabControl1.SelectedTab = Me.TabPage2
        ElseIf p_where_from = "MGT" Then
            Me.TabControl1.SelectedTab = Me.TabPage3
        Else
            ' Any other value, including the "" set by MDIParent1, opens the first tab.
            Me.TabControl1.SelectedTab = Me.TabPage1
        End If

    End Sub

    ''' <summary>
    ''' Stores every control into p_op_* (read by the next Form1) and into My.Settings, then saves.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        '&&&オプション
        ' With no radio button checked, p_op_voice keeps its value.
        If Me.RadioButton1.Checked = True Then
            p_op_voice = "1"
        End If

        If Me.RadioButton2.Checked = True Then
            p_op_voice = "2"
        End If

        If Me.RadioButton3.Checked = True Then
            p_op_voice = "3"
        End If

        If Me.RadioButton4.Checked = True Then
            p_op_voice = "4"
        End If

        ' Load treats anything except "1" as unchecked, so saving turns such a value into "0". For
        ' example, a stored "" loads unchecked and is saved back as "0".
        If Me.CheckBox1.Checked = True Then
            p_op_double_speed = "1"
        Else
            p_op_double_speed = "0"
        End If

        If Me.CheckBox2.Checked = True Then
            p_op_no_timer = "1"
        Else
            p_op_no_timer = "0"
        End If

        If Me.CheckBox3.Checked = True Then
            p_op_answer = "1"
        Else
            p_op_answer = "0"
        End If

        If Me.CheckBox4.Checked = True Then
            p_op_no_check = "1"
        Else
            p_op_no_check = "0"
        End If

        If Me.CheckBox5.Checked = True Then
            p_op_auto_answer = "1"
        Else
            p_op_auto_answer = "0"
        End If

        If Me.CheckBox6.Checked = True Then
            p_op_phonetic = "1"
        Else
            p_op_phonetic = "0"
        End If

        If Me.CheckBox7.Checked = True Then
            p_op_hint = "1"
        Else
            p_op_hint = "0"
        End If

        If Me.CheckBox8.Checked = True Then
            My.Settings.typemode = "1"
        Else
            My.Settings.typemode = "0"
        End If

        If Me.CheckBox9.Checked = True Then
            My.Settings.no_signal = "1"
        Else
            My.Settings.no_signal = "0"
        End If

        ' CInt rounds a Decimal to the nearest whole number, with halves going to the even one:
        ' 2.5 gives 2 and 3.5 gives 4.
        p_op_check_time = CInt(Me.NumericUpDown13.Value)
        p_op_answer_time = CInt(Me.NumericUpDown14.Value)

        ' Copying runs after the p_op_* fields are updated above. Swapping the two blocks would
        ' save the values from before the edit.
        My.Settings.op_voice = p_op_voice
        My.Settings.op_double_speed = p_op_double_speed
        My.Settings.op_no_timer = p_op_no_timer
        My.Settings.op_answer = p_op_answer
        My.Settings.op_no_check = p_op_no_check
        My.Settings.op_check_time = p_op_check_time
        My.Settings.op_auto_answer = p_op_auto_answer
        My.Settings.op_answer_time = p_op_answer_time
        My.Settings.op_hint = p_op_hint
        My.Settings.op_phonetic = p_op_phonetic

        '&&&目標スコア
        My.Settings.st1_target = CInt(Me.NumericUpDown1.Value)
        My.Settings.st2_target = CInt(Me.NumericUpDown2.Value)
        My.Settings.st3_target = CInt(Me.NumericUpDown3.Value)
        My.Settings.st4_target = CInt(Me.NumericUpDown4.Value)
        My.Settings.st5_target = CInt(Me.NumericUpDown5.Value)
        My.Settings.st6_target = CInt(Me.NumericUpDown6.Value)
        My.Settings.st7_target = CInt(Me.NumericUpDown7.Value)
        My.Settings.st8_target = CInt(Me.NumericUpDown8.Value)
        My.Settings.st9_target = CInt(Me.NumericUpDown9.Value)
        My.Settings.st10_target = CInt(Me.NumericUpDown10.Value)
        My.Settings.st11_target = CInt(Me.NumericUpDown11.Value)
        My.Settings.st12_target = CInt(Me.NumericUpDown12.Value)

        '&&&トレーニング管理
        If Me.CheckBox10.Checked = True Then
            My.Settings.TrainingMGT = "1"
        Else
            My.Settings.TrainingMGT = "0"
        End If

        If Me.CheckBox11.Checked = True Then
            My.Settings.training_time = 1
        Else
            My.Settings.training_time = 0
        End If

        If Me.CheckBox12.Checked = True Then
            My.Settings.score_log = 1
        Else
            My.Settings.score_log = 0
        End If

        If Me.CheckBox13.Checked = True Then
            My.Settings.score_all_log = 1
        Else
            My.Settings.score_all_log = 0
        End If

        If Me.CheckBox14.Checked = True Then
            My.Settings.no_score = "1"
        Else
            My.Settings.no_score = "0"
        End If

        ' Saving raises MySettings.SettingsSaving, which assigns each value again before it is
        ' written. Only this button reaches Save, so closing through Button2 or the title bar
        ' discards every edit.
        My.Settings.Save()

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Nothing is copied back, so p_op_* and My.Settings stay exactly as Load found them.
        Me.Close()

    End Sub

End Class
