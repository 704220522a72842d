''' <summary>
''' The options and credits windows are driven through their radio buttons, buttons and timer. The
''' options test toggles sound effects and background music through Storage and checks the board's
''' media player. Reopening Options after closing it shows whether the radio buttons are restored
''' from the stored settings. The credits test ticks the page timer and watches the pages cycle.
''' </summary>
Public Class WindowsTests
    Inherits FormsTest

    <Fact>
    Public Sub OptionsTurnSoundEffectsAndMusicOffAndOn()
        Dim player = Deal().AxWindowsMediaPlayer1.Ctlcontrols
        Dim options = Forms.Options
        options.Show()
        Click(options.rbSFXOff)
        Click(options.rbBackMusicOff)
        Assert.False(Game.SoundFX)
        Assert.False(Game.BackGroundMusic)
        Assert.False(player.Playing)
        options.Close()
        ' Options is closed and the form is fetched again, so its radio buttons must reflect the
        ' stored off settings.
        options = Forms.Options
        options.Show()
        Assert.True(options.rbSFXOff.Checked)
        Assert.True(options.rbBackMusicOff.Checked)
        Assert.False(Game.SoundFX)
        Assert.False(Game.BackGroundMusic)
        Assert.False(player.Playing)
        Click(options.rbSFXOn)
        Click(options.rbBackMusicOn)
        Assert.True(Game.SoundFX)
        Assert.True(Game.BackGroundMusic)
        Assert.True(player.Playing)
    End Sub

    <Fact>
    Public Sub CreditsShowEightPagesAndWrapThenCloseFromTheIcon()
        Dim credits = Forms.Credits
        credits.Show()
        Dim pages As New List(Of String)
        For tick = 1 To 9
            Raise(credits.CycleCredits, "OnTick")
            pages.Add(credits.tbCreditsList.Text)
        Next
        ' Nine ticks give eight distinct pages, and the ninth repeats the first, so the credits
        ' cycle through exactly eight pages.
        Assert.Equal(8, pages.Take(8).Distinct().Count())
        Assert.Equal(pages(0), pages(8))
        Click(credits.btnClose)
        Assert.True(credits.IsDisposed)
    End Sub
End Class
