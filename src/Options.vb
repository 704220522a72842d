Public Class Options

    Dim storage As New Storage

    ''' <summary>
    ''' Fires on both checking and unchecking, and the handler never reads Checked.
    ''' </summary>
    Private Sub rbSFXOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSFXOn.CheckedChanged
        storage.SoundFX = True
    End Sub

    Private Sub rbSFXOff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSFXOff.CheckedChanged
        storage.SoundFX = False
    End Sub

    Private Sub rbBackMusicOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbBackMusicOn.CheckedChanged
        storage.BackGroundMusic = True
        ' The designer checks this button during construction, so this also calls play() whenever
        ' the options window is created.
        frmGame.AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub

    Private Sub rbBackMusicOff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbBackMusicOff.CheckedChanged
        storage.BackGroundMusic = False
        frmGame.AxWindowsMediaPlayer1.Ctlcontrols.stop()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
