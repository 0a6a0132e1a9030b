' Edits a table of twelve numbered rows, plus a memo, a training-day count and a daily time, and
' stores them in the application's user settings. The text boxes are declared here and laid out
' elsewhere in the partial class. Button2_Click copies each box into its matching setting and
' calls Save so the values persist across runs. It then shows a modal confirmation through
' ChildForm and closes the form, while Button1_Click closes without writing anything. Time totals
' are handled apart from the other columns: this form only clears them and never copies them from
' their boxes.
Partial Public Class score
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid boxes are named TextBoxRRC, where RR is the row from 01 to 12 and C is the column from
    ''' 1 to 5. Button2_Click sends row RR to the settings numbered RR, so TextBox071 feeds hs7 and
    ''' TextBox075 feeds st7_prev_score. Adding a row means declaring five boxes and adding a line
    ''' in each block of the save handler.
    ''' </summary>
    Friend WithEvents TextBox011 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox012 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox021 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox071 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox072 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox081 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox082 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox062 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox061 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox052 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox051 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox042 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox041 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox032 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox031 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox022 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox092 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox091 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox013 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox014 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox023 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox033 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox043 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox053 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox063 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox073 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox083 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox093 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox024 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox034 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox044 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox054 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox064 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox074 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox084 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox094 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox1 holds the memo. TextBox2 and TextBox4, below, are the daily-time box and the
    ''' training-days box read on save.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox015 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox025 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox035 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox045 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox055 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox065 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox075 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox085 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox095 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button

    ''' <summary>
    ''' One dialog instance is created along with this form and reused for every save. ShowDialog on
    ''' it blocks until the user dismisses it.
    ''' </summary>
    Private ChildForm As New MSG_Form

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes every field in one pass with no validation. Columns 1, 2, 3 and 5, the memo and the
    ''' training days are assigned straight from each box's Text.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Column 1 of each row goes to hs1 through hs12.
        My.Settings.hs1 = TextBox011.Text
        My.Settings.hs2 = TextBox021.Text
        My.Settings.hs3 = TextBox031.Text
        My.Settings.hs4 = TextBox041.Text
        My.Settings.hs5 = TextBox051.Text
        My.Settings.hs6 = TextBox061.Text
        My.Settings.hs7 = TextBox071.Text
        My.Settings.hs8 = TextBox081.Text
        My.Settings.hs9 = TextBox091.Text
        My.Settings.hs10 = TextBox101.Text
        My.Settings.hs11 = TextBox111.Text
        My.Settings.hs12 = TextBox121.Text

        ' Column 2 goes to the matching hsN_dt setting.
        My.Settings.hs1_dt = TextBox012.Text
        My.Settings.hs2_dt = TextBox022.Text
        My.Settings.hs3_dt = TextBox032.Text
        My.Settings.hs4_dt = TextBox042.Text
        My.Settings.hs5_dt = TextBox052.Text
        My.Settings.hs6_dt = TextBox062.Text
        My.Settings.hs7_dt = TextBox072.Text
        My.Settings.hs8_dt = TextBox082.Text
        My.Settings.hs9_dt = TextBox092.Text
        My.Settings.hs10_dt = TextBox102.Text
        My.Settings.hs11_dt = TextBox112.Text
        My.Settings.hs12_dt = TextBox122.Text

        ' Column 3 goes to the matching stN_prev_dt setting.
        My.Settings.st1_prev_dt = Me.TextBox013.Text
        My.Settings.st2_prev_dt = Me.TextBox023.Text
        My.Settings.st3_prev_dt = Me.TextBox033.Text
        My.Settings.st4_prev_dt = Me.TextBox043.Text
        My.Settings.st5_prev_dt = Me.TextBox053.Text
        My.Settings.st6_prev_dt = Me.TextBox063.Text
        My.Settings.st7_prev_dt = Me.TextBox073.Text
        My.Settings.st8_prev_dt = Me.TextBox083.Text
        My.Settings.st9_prev_dt = Me.TextBox093.Text
        My.Settings.st10_prev_dt = Me.TextBox103.Text
        My.Settings.st11_prev_dt = Me.TextBox113.Text
        My.Settings.st12_prev_dt = Me.TextBox123.Text

        ' Column 4 is never copied. An empty box resets stN_total_time to 0, and a box holding any
        ' text, even an edited number, leaves the stored total as it was. For example, clearing
        ' TextBox034 and saving sets st3_total_time to 0, while typing 50 into it changes nothing.
        If Me.TextBox014.Text = "" Then
            My.Settings.st1_total_time = 0
        End If

        If Me.TextBox024.Text = "" Then
            My.Settings.st2_total_time = 0
        End If

        If Me.TextBox034.Text = "" Then
            My.Settings.st3_total_time = 0
        End If

        If Me.TextBox044.Text = "" Then
            My.Settings.st4_total_time = 0
        End If

        If Me.TextBox054.Text = "" Then
            My.Settings.st5_total_time = 0
        End If

        If Me.TextBox064.Text = "" Then
            My.Settings.st6_total_time = 0
        End If

        If Me.TextBox074.Text = "" Then
            My.Settings.st7_total_time = 0
        End If

        If Me.TextBox084.Text = "" Then
            My.Settings.st8_total_time = 0
        End If

        If Me.TextBox094.Text = "" Then
            My.Settings.st9_total_time = 0
        End If

        If Me.TextBox104.Text = "" Then
            My.Settings.st10_total_time = 0
        End If

        If Me.TextBox114.Text = "" Then
            My.Settings.st11_total_time = 0
        End If

        If Me.TextBox124.Text = "" Then
            My.Settings.st12_total_time = 0
        End If

        ' Column 5 goes to the matching stN_prev_score setting.
        My.Settings.st1_prev_score = TextBox015.Text
        My.Settings.st2_prev_score = TextBox025.Text
        My.Settings.st3_prev_score = TextBox035.Text
        My.Settings.st4_prev_score = TextBox045.Text
        My.Settings.st5_prev_score = TextBox055.Text
        My.Settings.st6_prev_score = TextBox065.Text
        My.Settings.st7_prev_score = TextBox075.Text
        My.Settings.st8_prev_score = TextBox085.Text
        My.Settings.st9_prev_score = TextBox095.Text
        My.Settings.st10_prev_score = TextBox105.Text
        My.Settings.st11_prev_score = TextBox115.Text
        My.Settings.st12_prev_score = TextBox125.Text

        ' The same clear-only rule applies here: emptying TextBox2 zeroes today_time, and any
        ' other content leaves it untouched.
        If Me.TextBox2.Text = "" Then
            My.Settings.today_time = 0
        End If

        My.Settings.memo = Me.TextBox1.Text
        My.Settings.training_days = TextBox4.Text
        ' Until this call, the assignments above exist only in memory. Save writes them all to the
        ' user settings store at once, so an exit before this point loses every edit.
        My.Settings.Save()

        ' p_msg is set before ShowDialog runs. Me.Close runs only after the dialog returns, so
        ' this form stays open behind the confirmation until the user dismisses it.
        p_msg = "内容を保存しました．"
        ChildForm.ShowDialog()

        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without touching My.Settings, so any edits in the boxes are dropped and the values
    ''' from the last save stay in effect.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
