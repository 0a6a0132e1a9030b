''' <summary>
''' The result of a failed stage, read from Module1.
''' </summary>
Public Class FailForm

    Private Sub FailForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = p_fail_reason
        Label1.ForeColor = Color.Salmon
        Label11.Text = CStr(p_score_save)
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
