Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' Every test starts the main menu from its My.Forms default instance and presses buttons through
''' OnClick. The shared Storage values the test depends on are set first, because FormsTest closes
''' windows between tests but does not reset that state.
''' </summary>
Public Class MenuTests
    Inherits FormsTest

    <Fact>
    Public Sub AvatarWrapsBothWays()
        ' Clearing OldGame makes the board deal a fresh game when New Game opens it at the end of
        ' this test.
        Game.OldGame = False
        Dim menu = Forms.frm_Main_Menu
        menu.Show()
        Dim first = menu.pbPlayerImage.BackgroundImage
        Click(menu.btnMinus)
        ' Minus gives 46 and the next Plus gives 1, so the avatar index wraps around the range 1
        ' to 46 in both directions.
        Assert.Equal(46, Game.PlayerImage)
        ' A new image object on the picture box shows that the displayed avatar changes, not only
        ' the stored number.
        Assert.NotSame(first, menu.pbPlayerImage.BackgroundImage)
        Click(menu.btnPlus)
        Assert.Equal(1, Game.PlayerImage)
        Click(menu.btnPlus)
        Assert.Equal(2, Game.PlayerImage)
        menu.tbMainPlayerName.Text = "Ann"
        Click(menu.btnNewGame)
        ' The index chosen on the menu carries over unchanged into the new game, and the board
        ' shows an avatar for it.
        Assert.Equal(2, Game.PlayerImage)
        Assert.NotNull(Forms.frmGame.pbPlayerImage.BackgroundImage)
    End Sub

    <Fact>
    Public Sub NewGameDealsTheBoardWithFiftySpinsAndStartsTheMusic()
        Game.OldGame = False
        Game.Load = False
        ' Lock12 and Score start with values left over from an earlier game, so the asserts below
        ' prove that New Game resets them.
        Game.Lock12 = True
        Game.Score = 99
        Dim menu = Forms.frm_Main_Menu
        menu.Show()
        menu.tbMainPlayerName.Text = "Alice"
        Click(menu.btnNewGame)
        ' The menu is disposed, not just hidden, once the board takes over.
        Assert.True(menu.IsDisposed)
        Dim board = Forms.frmGame
        Assert.True(board.Visible)
        For square = 1 To 25
            ' Storage exposes the squares as separate properties Slot1 to Slot25, so each is read
            ' by name through CallByName and must hold a number from 1 to 101.
            Assert.InRange(CInt(CallByName(Game, "Slot" & square, CallType.Get)), 1, 101)
            Assert.NotNull(board.Controls("Slot_" & square).BackgroundImage)
        Next
        Assert.False(Game.Lock12)
        Assert.Equal("Alice", board.tbPlayerName.Text)
        Assert.Equal("0", board.tbScore.Text)
        ' A fresh game starts with 50 spins and a speed bonus of 50.
        Assert.Equal("50", board.tbSpins.Text)
        Assert.Equal("50", board.tbSpeedBonus.Text)
        Assert.True(Game.SoundFX)
        ' Starting a game turns sound effects on and plays the background music in loop mode.
        Assert.True(board.AxWindowsMediaPlayer1.Ctlcontrols.Playing)
        Assert.True(board.AxWindowsMediaPlayer1.settings.Modes("loop"))
    End Sub

    <Fact>
    Public Sub SaveWritesTheGameAndLoadBringsItBackOnAFreshBoard()
        Dim before = Environment.CurrentDirectory
        ' Slingo.wot is written to the current directory, so a throwaway folder keeps test saves
        ' out of the real one, and the Finally block restores the old directory.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            Deal().Close()
            ' Distinctive values are stored, including a locked square 8, so that the load can be
            ' checked field by field.
            Game.Name = "Saver"
            Game.Score = 1234
            Game.Spins = 7
            Game.Slot5 = 42
            Game.MatchSlot3 = 99
            Game.Lock8 = True
            Storage.bolHasSpecial = False
            Forms.frm_Main_Menu.Show()
            Click(Forms.frm_Main_Menu.btnSaveGame)
            Assert.Contains("<Score>1234</Score>", File.ReadAllText("Slingo.wot"))
            ' Saving leaves the board open.
            Assert.True(Forms.frmGame.Visible)
            Forms.frmGame.Close()

            ' Every saved field is overwritten with something different, so the matching asserts
            ' after Load can only pass if the file's values are restored.
            Game.Name = "Other"
            Game.Score = 0
            Game.Spins = 50
            Game.Slot5 = 1
            Game.MatchSlot3 = 1
            Game.Lock8 = False
            Forms.frm_Main_Menu.Show()
            Click(Forms.frm_Main_Menu.btnLoadGame)
            Dim board = Forms.frmGame
            Assert.True(board.Visible)
            Assert.Equal(42, Game.Slot5)
            Assert.Equal(99, Game.MatchSlot3)
            Assert.Equal("Saver", board.tbPlayerName.Text)
            Assert.Equal("1234", board.tbScore.Text)
            Assert.Equal("7", board.tbSpins.Text)
            ' A square that was locked in the save comes back as a disabled Slot_8 control.
            Assert.False(board.Slot_8.Enabled)
            Assert.False(Storage.bolHasSpecial)
        Finally
            Environment.CurrentDirectory = before
        End Try
    End Sub

    <Fact>
    Public Sub WebsiteHandsTheUrlToTheBrowser()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim browser = Path.Combine(folder, "browser")
        Dim given = Path.Combine(folder, "url")
        ' The fake browser writes its first argument to a .part file and then renames it, so
        ' WaitFor never reads a half-written URL.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" > " & given & ".part && mv " & given & ".part " & given & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        ' The website button is expected to launch whatever program the BROWSER variable names and
        ' to pass it the site address.
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Dim menu = Forms.frm_Main_Menu
        menu.Show()
        Click(menu.btnWebsite)
        WaitFor(Function() File.Exists(given))
        Assert.Equal("http://www.redfield.example", File.ReadAllText(given).Trim())
        ' The menu stays open after the site is launched.
        Assert.True(menu.Visible)
    End Sub

    <Fact>
    Public Sub CloseEndsTheMenuAndTheProgramEndsWithItsLastWindow()
        Dim menu = Forms.frm_Main_Menu
        menu.Show()
        Click(menu.btnClose)
        Assert.True(menu.IsDisposed)
        ' ShutdownStyle is protected, so Hidden reads it. AfterAllFormsClose keeps the program
        ' running until its last window closes, not just the splash or the menu.
        Assert.Equal(ShutdownMode.AfterAllFormsClose, Hidden(New Masters_of_Slingo.My.MyApplication(), "ShutdownStyle"))
    End Sub
End Class
