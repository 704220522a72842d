''' <summary>
''' Drives the game board through simulated clicks, raised events and direct writes to the shared
''' Game state, then checks score, spins, locks and which controls are enabled. Each test starts
''' from Deal and overwrites only the slot, match and flag values it needs, so no result rests on
''' the random reels. Several tests chain steps on one board, so order matters: a later click sees
''' the score, spins and locks left by the earlier ones.
''' </summary>
Public Class BoardTests
    Inherits FormsTest

    <Fact>
    Public Sub SpinCostsOneAndTheReelsEndInRangeWithTheBoardEnabled()
        Dim board = Deal()
        ' Zeroing two reels puts them outside 1 to 101, so the range loop below can only pass if
        ' the spin rewrote them.
        Game.MatchSlot1 = 0
        Game.MatchSlot5 = 0
        Click(board.btnSpin)
        ' A fresh deal shows 50 spins, as the Yes path further down asserts, so 49 means the click
        ' cost exactly one.
        Assert.Equal(49, Game.Spins)
        Assert.False(board.btnSpin.Enabled)
        Assert.True(Game.Bonus)
        ' The spin button stays off while the reels run, so the reel checks wait until it comes
        ' back.
        WaitFor(Function() board.btnSpin.Enabled)
        For Each reel In {Game.MatchSlot1, Game.MatchSlot2, Game.MatchSlot3, Game.MatchSlot4, Game.MatchSlot5}
            Assert.InRange(reel, 1, 101)
        Next
        Assert.True(board.Slot_2.Enabled)
        Assert.True(board.BonusTimer.Enabled)
    End Sub

    <Fact>
    Public Sub SpeedBonusStepsAtTheFifthTenthAndTwentiethSpin()
        Dim board = Deal()
        Game.SpeedBonusTicks = 0
        Dim steps As New List(Of Integer)
        For spin = 1 To 20
            Dim bonus = Game.SpeedBonus
            Click(board.btnSpin)
            steps.Add(Game.SpeedBonus - bonus)
        Next
        ' Each entry is the rise on that spin: after 20 spins the bonus is 50 + 100 + 250 = 400
        ' higher, the tick count is back at zero, and 50 - 20 leaves 30 spins.
        Assert.Equal({0, 0, 0, 0, 50, 0, 0, 0, 0, 100, 0, 0, 0, 0, 0, 0, 0, 0, 0, 250}, steps)
        Assert.Equal(0, Game.SpeedBonusTicks)
        Assert.Equal(30, Game.Spins)
    End Sub

    <Fact>
    Public Sub CountdownTurnsWheatAtTenRedAtFourAndEndsTheBonusAfterZero()
        Dim board = Deal()
        board.StopSpeedBonus()
        Game.Bonus = True
        Dim colours As New List(Of Color)
        For tick = 1 To 31
            ' Each tick is raised by hand, so the count is exact and does not hang on the timer's
            ' interval.
            Raise(board.BonusTimer, "OnTick")
            colours.Add(board.lblBonusTicker.ForeColor)
        Next
        ' Index is tick minus one: ticks 1 to 19 stay white, 20 to 25 wheat, 26 to 30 red, and
        ' tick 31 ends the bonus with white text on a hidden label.
        Assert.Equal(Color.White, colours(18))
        Assert.Equal(Color.Wheat, colours(19))
        Assert.Equal(Color.Wheat, colours(24))
        Assert.Equal(Color.Red, colours(25))
        Assert.Equal(Color.Red, colours(29))
        Assert.Equal(Color.White, colours(30))
        Assert.False(Game.Bonus)
        Assert.False(board.lblBonusTicker.Visible)
    End Sub

    <Fact>
    Public Sub PlainHitPaysFiftyAndTheSpeedBonusOnlyWhileTheCountdownRuns()
        Dim board = Deal()
        Game.SoundFX = True
        Game.Slot3 = 7
        Game.Slot4 = 8
        Game.s3SpecialAction1 = False
        Game.s3SpecialAction2 = False
        Game.s4SpecialAction1 = False
        Game.s4SpecialAction2 = False
        Game.MatchSlot1 = 7
        Game.MatchSlot4 = 8
        Game.Bonus = False
        Click(board.Slot_3)
        Assert.Equal(50, Game.Score)
        ' With Bonus off the hit pays a flat 50 and gives no extra spin.
        Assert.Equal(50, Game.Spins)
        Assert.True(Game.Lock3)
        Assert.False(board.Slot_3.Enabled)
        Assert.Equal(1, Game.BeatBoard)
        Game.Bonus = True
        Game.SpeedBonus = 100
        Click(board.Slot_4)
        ' 50 carried over, plus 50 for the hit, plus the speed bonus of 100, gives 200; the bonus
        ' also adds the one spin seen as 51.
        Assert.Equal(200, Game.Score)
        Assert.Equal(51, Game.Spins)
        Assert.Equal(2, Game.BeatBoard)
    End Sub

    <Fact>
    Public Sub MoneyBoxPays2500AndTheStarOnSquare17Gives25Spins()
        Dim board = Deal()
        Game.Slot6 = 100
        Game.Slot17 = 101
        Game.s6SpecialAction1 = False
        Game.s17SpecialAction1 = False
        Game.s17SpecialAction2 = False
        Game.s18SpecialAction2 = False
        ' With Load set, UpdateInfo raises the special flags from the slot values, so square 6 at
        ' 100 pays 2500 and square 17 at 101 gives spins even though both flags were cleared
        ' above.
        Game.Load = True
        board.UpdateInfo()
        Game.MatchSlot2 = 100
        Game.MatchSlot5 = 101
        Click(board.Slot_6)
        Assert.Equal(2500, Game.Score)
        Click(board.Slot_17)
        Assert.Equal(2500, Game.Score)
        ' The star adds 25 spins to the starting 50 and no score, so the total stays at 2500.
        Assert.Equal(75, Game.Spins)
        Assert.True(Game.Lock17)
        Assert.False(Game.s18SpecialAction2)
        Game.Slot2 = 100
        Game.s2SpecialAction1 = True
        Game.MatchSlot1 = 1
        Game.MatchSlot2 = 2
        Game.MatchSlot3 = 3
        Game.MatchSlot4 = 4
        Game.MatchSlot5 = 100
        Click(board.Slot_2)
        ' Setting the flag by hand pays a second 2500, and the match comes only through
        ' MatchSlot5.
        Assert.Equal(5000, Game.Score)
    End Sub

    <Fact>
    Public Sub AStarStoredAs102RaisesTheFlagOfItsOwnSquare()
        Dim board = Deal()
        For square = 1 To 25
            ' Square 1 keeps a plain value as a control, so its flag must stay down.
            CallByName(Game, "Slot" & square, CallType.Let, If(square = 1, 5, 102))
            CallByName(Game, "s" & square & "SpecialAction2", CallType.Let, False)
        Next
        Game.Load = True
        board.UpdateInfo()
        Assert.False(Game.s1SpecialAction2)
        For square = 2 To 25
            Assert.True(CBool(CallByName(Game, "s" & square & "SpecialAction2", CallType.Get)), "square " & square)
        Next
    End Sub

    <Fact>
    Public Sub MissCostsASpinAndALockedSquareStaysLockedAfterEnableButtons()
        Dim board = Deal()
        Game.SoundFX = True
        Game.Slot9 = 50
        Game.MatchSlot1 = 51
        Game.MatchSlot2 = 52
        Game.MatchSlot3 = 53
        Game.MatchSlot4 = 54
        Game.MatchSlot5 = 55
        Click(board.Slot_9)
        ' A miss spends one spin and leaves score and lock untouched.
        Assert.Equal(49, Game.Spins)
        Assert.Equal(0, Game.Score)
        Assert.False(Game.Lock9)
        Game.Lock10 = True
        ' EnableButtons brings back unlocked squares but leaves a locked square disabled.
        board.EnableButtons()
        Assert.True(board.Slot_9.Enabled)
        Assert.False(board.Slot_10.Enabled)
    End Sub

    <Fact>
    Public Sub TheLastSquareWinsAndASpinAtZeroOrEscapeEndsPlay()
        Dim board = Deal()
        ' One more hit makes 25 completed squares, which ends the game in a win.
        Game.BeatBoard = 24
        Game.Slot1 = 5
        Game.s1SpecialAction1 = False
        Game.s1SpecialAction2 = False
        Game.MatchSlot1 = 5
        Click(board.Slot_1)
        Assert.True(Forms.Play_Again.Visible)
        Assert.False(board.btnSpin.Enabled)
        Forms.Play_Again.Close()

        board.EnableButtons()
        Game.Spins = 0
        Click(board.btnSpin)
        Assert.True(Forms.Play_Again.Visible)
        ' A spin at zero spins opens the end dialog and does not push the count below zero.
        Assert.Equal(0, Game.Spins)
        Assert.False(board.btnSpin.Enabled)
        Forms.Play_Again.Close()

        board.EnableButtons()
        Raise(board, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(Forms.Play_Again.Visible)
        Assert.False(board.btnSpin.Enabled)
    End Sub

    <Fact>
    Public Sub PlayAgainCancelGivesTheBoardBackAndYesDealsANewOne()
        Dim board = Deal()
        Game.Score = 500
        Game.Spins = 0
        board.DisableButtons()
        Forms.Play_Again.Show()
        Click(Forms.Play_Again.btnCancel)
        Assert.True(board.btnSpin.Enabled)
        Assert.False(IsOpen(Of Play_Again)())

        Forms.Play_Again.Show()
        Click(Forms.Play_Again.btnYes)
        ' Yes disposes the old board and a new one shows the starting 50 spins and 0 score.
        Assert.True(board.IsDisposed)
        Assert.True(Forms.frmGame.Visible)
        Assert.Equal("50", Forms.frmGame.tbSpins.Text)
        Assert.Equal("0", Forms.frmGame.tbScore.Text)
        Assert.False(IsOpen(Of Play_Again)())
    End Sub

    <Fact>
    Public Sub MainMenuButtonKeepsTheGameAndTheCloseIconClosesTheBoard()
        Dim board = Deal()
        Game.Name = "Bo"
        Game.Score = 321
        Click(board.btnMainMenu)
        Assert.True(board.IsDisposed)
        Assert.True(Forms.frm_Main_Menu.Visible)
        Assert.Equal("Bo", Forms.frm_Main_Menu.tbMainPlayerName.Text)
        board = Forms.frmGame
        board.Show()
        ' The score survives the board being disposed because it lives in the shared Game state.
        Assert.Equal("321", board.tbScore.Text)
        Click(board.btnClose)
        Assert.True(board.IsDisposed)
    End Sub
End Class
