''' <summary>
''' Keeps two settings, sound effects and background music, in a Storage object and shows each one
''' as an On/Off radio-button pair. Loading copies the stored values into the buttons, and each
''' button's change handler writes its value back. The music handlers also start or stop the game
''' form's media player.
''' </summary>
Public Class Options

    Dim storage As New Storage

    Private Sub Options_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each pair is set from one value and its negation, so exactly one button of the pair is
        ' checked.
        rbSFXOn.Checked = storage.SoundFX
        rbSFXOff.Checked = Not storage.SoundFX
        rbBackMusicOn.Checked = storage.BackGroundMusic
        rbBackMusicOff.Checked = Not storage.BackGroundMusic
    End Sub

    Private Sub rbSFXOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSFXOn.CheckedChanged
        storage.SoundFX = True
    End Sub

    Private Sub rbSFXOff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSFXOff.CheckedChanged
        storage.SoundFX = False
    End Sub

    Private Sub rbBackMusicOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbBackMusicOn.CheckedChanged
        storage.BackGroundMusic = True
        ' Options_Load checks this button when music is on, so play() also runs then, on music
        ' that is already playing.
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
