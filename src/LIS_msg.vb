''' <summary>
''' The licence notice; its caller fills Label2 and Label3 before ShowDialog.
''' </summary>
Public Class LIS_msg

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

End Class
