''' <summary>
''' Shows the shared p_msg text in Label1 when the form loads, and closes the form when Button1 is
''' clicked.
''' </summary>
Public Class MSG_Form

    Private Sub MSG_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = p_msg
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

End Class
