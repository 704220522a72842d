Imports Masters_of_Slingo.My

Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub StartOpensSplashAndItsFifthTickOpensTheMenu()
        Dim app As New MyApplication()
        ' OnCreateMainForm is protected, so reflection calls it, and it makes the splash screen
        ' the main form.
        GetType(MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim splash = Assert.IsType(Of Splash)(Hidden(app, "MainForm"))
        splash.Show()
        For tick = 1 To 4
            Raise(splash.Timer, "OnTick")
        Next
        ' Four ticks are not enough to open the menu. The fifth tick opens it and disposes the
        ' splash screen.
        Assert.False(IsOpen(Of frm_Main_Menu)())
        Raise(splash.Timer, "OnTick")
        Assert.True(Forms.frm_Main_Menu.Visible)
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub FocusHandlersOfTheBoardAndCreditsRunUnderTheHideCaretStandIn()
        Dim board = Deal()
        ' Focus is raised directly on each text box, and the cursor must stay at its default
        ' afterwards.
        Raise(board.tbScore, "OnGotFocus")
        Assert.Equal(Cursors.Default, board.tbPlayerName.Cursor)
        Dim credits = Forms.Credits
        credits.Show()
        Raise(credits.tbCreditsList, "OnGotFocus")
        Assert.Equal(Cursors.Default, credits.tbCreditsList.Cursor)
    End Sub
End Class
