''' <summary>
''' Shows p_mean where the caller placed it. p_msg_opened stays 1 while it is open, so that Form1's
''' timers wait.
''' </summary>
Public Class xmsg

    Private Sub xmsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_msg_opened = 1
        Label1.Text = p_mean
    End Sub

    Private Sub xmsg_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        p_msg_opened = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Label1.Click, MyBase.Click
        Close()
    End Sub

End Class
