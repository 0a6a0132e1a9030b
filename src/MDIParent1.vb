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
            p_license_ng = True
        End If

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

        p_mdi_Width = Me.Width
        p_mdi_Height = Me.Height

    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        Dim LIS_Form1 As New LIS_Form
        LIS_Form1.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
