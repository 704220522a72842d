''' <summary>
''' Shows a timed splash sequence: on load it starts background music and the timer, and each tick
''' swaps the background image (tick 3 also plays a spin sound) until tick 5 stops the timer, opens
''' the main menu and closes this form.
''' </summary>
Public Class Splash
    ''' <summary>
    ''' Step counter starting at 1, advanced by each case so the next tick shows the next frame.
    ''' </summary>
    Dim tick As Integer = 1
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Select Case tick
            Case Is = 1
                Me.BackgroundImage = My.Resources.Spalsh_1
                tick = tick + 1

            Case Is = 2
                Me.BackgroundImage = My.Resources.Spalsh_2
                tick = tick + 1

            Case Is = 3
                My.Computer.Audio.Play(My.Resources.Spin1, AudioPlayMode.Background)
                Me.BackgroundImage = My.Resources.Spalsh_8
                tick = tick + 1

            Case Is = 4
                Me.BackgroundImage = My.Resources.Spalsh_9
                tick = tick + 1

            Case Is = 5
                Timer.Stop()
                ' Resets the counter so a reopened splash starts from the first frame.
                tick = 1
                frm_Main_Menu.Show()
                Me.Close()
        End Select
    End Sub

    Private Sub Splash_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        My.Computer.Audio.Play(My.Resources.Splash_Music_1, AudioPlayMode.Background)
        Timer.Start()
    End Sub
End Class
