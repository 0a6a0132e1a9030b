''' <summary>
''' Hosts the main MDI window of the program. On load it sets the licence flag by checking the
''' stored key against a fixed list of nine values. It then copies the saved options and its own
''' size into Module1's shared p_ fields, and only after that opens the stage selection as a child.
''' The menu brings back that single selection form, opens score, Option_Form and LIS_Form as modal
''' dialogs, and closes the window. Before Option_Form is shown, p_where_from is cleared, because
''' that form reads it to choose its opening tab.
''' </summary>
Public Class MDIParent1

    ''' <summary>
    ''' Reads the licence state and the stored options into Module1 before any child form opens.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Same list as LIS_Form.
        If My.Settings.license_key = "LICENSE_KEY_01" Or My.Settings.license_key = "LICENSE_KEY_02" _
            Or My.Settings.license_key = "LICENSE_KEY_03" Or My.Settings.license_key = "LICENSE_KEY_04" _
             Or My.Settings.license_key = "LICENSE_KEY_05" Or My.Settings.license_key = "LICENSE_KEY_06" _
             Or My.Settings.license_key = "LICENSE_KEY_07" Or My.Settings.license_key = "LICENSE_KEY_08" _
             Or My.Settings.license_key = "LICENSE_KEY_09" Then
            p_license_ng = False
        Else
            ' Any stored key outside the list, including an empty one, sets p_license_ng to True.
            p_license_ng = True
        End If

        ' The settings are copied as they are. Option_Form's OK button writes these p_op_* fields
        ' and the matching settings together, so after it saves they hold the same values.
        p_op_voice = My.Settings.op_voice
        p_op_double_speed = My.Settings.op_double_speed
        p_op_no_timer = My.Settings.op_no_timer
        p_op_answer = My.Settings.op_answer
        p_op_no_check = My.Settings.op_no_check
        p_op_check_time = My.Settings.op_check_time
        p_op_auto_answer = My.Settings.op_auto_answer
        p_op_answer_time = My.Settings.op_answer_time
        p_op_hint = My.Settings.op_hint
        p_op_phonetic = My.Settings.op_phonetic

        ' These are taken once at load, so resizing the parent later does not update them.
        p_mdi_Width = Me.Width
        p_mdi_Height = Me.Height

        ' This runs last, so the options and sizes above are already set when the stage selection
        ' opens.
        ShowSelectForm()

    End Sub

    Private Sub SelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        ShowSelectForm()
    End Sub

    ''' <summary>
    ''' The stage selection stays open at the left; a closed one is opened again.
    ''' </summary>
    Private Sub ShowSelectForm()
        Dim Select_Form1 As Select_Form
        ' At most one Select_Form is kept. An existing one is brought to the front and no second
        ' one is created.
        For Each ChildForm As Form In Me.MdiChildren
            If TypeOf ChildForm Is Select_Form Then
                ChildForm.Activate()
                Exit Sub
            End If
        Next
        Select_Form1 = New Select_Form
        Select_Form1.MdiParent = Me
        Select_Form1.Show()
    End Sub

    Private Sub ScoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScoreToolStripMenuItem.Click
        Dim score1 As New score
        score1.ShowDialog()
    End Sub

    Private Sub OptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionToolStripMenuItem.Click
        Dim Option_Form1 As New Option_Form
        ' Opens at the オプション tab.
        p_where_from = ""
        Option_Form1.ShowDialog()
    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        Dim LIS_Form1 As New LIS_Form
        LIS_Form1.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
