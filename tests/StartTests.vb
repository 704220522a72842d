Imports Masters_of_Slingo.My

Public Class StartTests
    Inherits FormsTest

    <Fact>
    Public Sub StartOpensSplashAndItsFifthTickOpensTheMenu()
        Dim app As New MyApplication()
        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(MyApplication).GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim splash = Assert.IsType(Of Splash)(GetType(MyApplication).GetProperty("MainForm", hidden).GetValue(app))
        splash.Show()
        For tick = 1 To 4
            Raise(splash.Timer, "OnTick")
        Next
        Assert.False(IsOpen(Of frm_Main_Menu)())
        Raise(splash.Timer, "OnTick")
        Assert.True(Forms.frm_Main_Menu.Visible)
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub FocusHandlersOfTheBoardAndCreditsRunUnderTheHideCaretStandIn()
        Dim board = Deal()
        Raise(board.tbScore, "OnGotFocus")
        Assert.Equal(Cursors.Default, board.tbPlayerName.Cursor)
        Dim credits = Forms.Credits
        credits.Show()
        Raise(credits.tbCreditsList, "OnGotFocus")
        Assert.Equal(Cursors.Default, credits.tbCreditsList.Cursor)
    End Sub
End Class
