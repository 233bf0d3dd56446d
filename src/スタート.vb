Public Class スタート

    ''' <summary>
    ''' Shows the card board, the same one that おわる hides, so its line and choices are kept.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CardBoardForm.Show()
        Hide()
    End Sub
End Class
