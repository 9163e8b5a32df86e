''' <summary>
''' Form shown after a confirmed cancel; its Finish button just closes it.
''' </summary>
Public Class Incomplete
    Private Sub FinishButton_Click(sender As Object, e As EventArgs) Handles FinishButton.Click
        Me.Close()
    End Sub
End Class
