' A credits window that starts a timer when it loads, and each timer tick replaces the text box
' contents with the next of eight credit pages. After the last page it wraps back to the first.
' The Tick field is the state the timer handler shares between calls: it holds which page to show
' next. When the text box gains focus, a user32 call hides its caret, and the close button closes
' the form.
Imports System.Runtime.InteropServices


Public Class Credits

    ''' <summary>
    ''' Starts at 1 so the first tick shows page one. Only the values 1 to 8 match a case; any other
    ''' value would leave the text unchanged on every tick.
    ''' </summary>
    Private Tick As Integer = 1

    Private Sub CycleCredits_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CycleCredits.Tick
        Select Case Tick
            Case 1
                tbCreditsList.Text = "Programming by" & vbNewLine & _
                            "Jordan Pike"
                Tick = Tick + 1
            Case 2
                tbCreditsList.Text = "Images by" & vbNewLine & _
                                    "Casey Morrow" & vbNewLine & _
                                    "Pixelwren" & vbNewLine & _
                                    "Tilebard"
                Tick = Tick + 1
            Case 3
                tbCreditsList.Text = "Image Adjustments by" & vbNewLine & _
                                    "Jordan Pike" & vbNewLine & _
                                    "Robin T"
                Tick = Tick + 1

            Case 4
                tbCreditsList.Text = "GUI Design by" & vbNewLine & _
                                    "Jordan Pike" & vbNewLine & _
                                    "Robin T"
                Tick = Tick + 1
            Case 5
                tbCreditsList.Text = "Sound FX by" & vbNewLine & _
                                    "Harborsounds" & vbNewLine & _
                                    "quietwing" & vbNewLine & _
                                    "Dale Fenner" & vbNewLine & _
                                    "Thudz"
                Tick = Tick + 1
            Case 6
                tbCreditsList.Text = "Concept by" & vbNewLine & _
                                    "Jordan Pike" & vbNewLine & _
                                    "Ellen Pike"
                Tick = Tick + 1
            Case 7
                tbCreditsList.Text = "Special Thanks to" & vbNewLine & _
                    "MSDN" & vbNewLine & _
                    "OpenGameArt.org" & vbNewLine & _
                    "FreeSound.org"
                Tick = Tick + 1
            Case 8
                tbCreditsList.Text = "Copyright" & vbNewLine & _
                "Bluefern Software 2012"
                ' Resetting instead of incrementing makes the pages loop without end: after page 8
                ' the next tick shows page 1 again.
                Tick = 1
        End Select
    End Sub

    ''' <summary>
    ''' The return value of HideCaret is ignored at the call below.
    ''' </summary>
    Public Declare Function HideCaret Lib "user32" (ByVal hwnd As IntPtr) As Boolean


    ' Prevents the textbox caret from showing
    Public Sub tbCreditsList_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbCreditsList.GotFocus
        tbCreditsList.Cursor = Cursors.Default
        ' This runs on every focus gain because the caret is shown again each time the box is
        ' focused.
        HideCaret(tbCreditsList.Handle)
    End Sub


    Private Sub Credits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first page appears only after one timer interval has passed; until then the box
        ' keeps whatever text it held before.
        CycleCredits.Start()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
