''' <summary>
''' Asks whether to go on to the next stage of the course; the answer is its DialogResult.
''' </summary>
Public Class NextStage

End Class
