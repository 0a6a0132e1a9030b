''' <summary>
''' The course is finished: OK closes the training, Cancel stays. The answer is its DialogResult.
''' </summary>
Public Class CloseTraining

End Class
