''' <summary>
''' Dialog that starts over by closing and reopening the game form, quits the application, or
''' returns to the current game with its buttons re-enabled.
''' </summary>
Public Class Play_Again

    Dim Storage As New Storage

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        frmGame.Close()
        ' OldGame is cleared between closing and reshowing, so it is already false when the game
        ' form opens again.
        Storage.OldGame = False
        frmGame.Show()
        Me.Close()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Application.Exit()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmGame.EnableButtons()
        Me.Close()
    End Sub
End Class
