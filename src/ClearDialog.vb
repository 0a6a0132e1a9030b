''' <summary>
''' The result of a cleared stage, read from Module1.
''' </summary>
Public Class ClearDialog

    Private Sub ClearDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label11.Text = CStr(p_score_save)
        Label12.Text = CStr(p_prev_score)
        Label13.Text = CStr(p_target_score)
        Label14.Text = p_correct
        Label15.Text = p_fail_count
        Label16.Text = Trim(p_time)
        ' 復習 is offered only when the stage had a mistake.
        Button1.Enabled = p_fail_flg
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sform As New ReviewForm
        sform.ShowDialog()
    End Sub

End Class
