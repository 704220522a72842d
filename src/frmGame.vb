' Holds per-form game state, a Win32 call that hides a window's text caret, and the designer's
' disposal of its components. The random values are drawn by field initializers, so they are set
' before the constructor runs InitializeComponent and stay fixed for the life of the form.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    Dim Storage As New Storage()

    ''' <summary>
    ''' ExactSpelling makes the runtime look up exactly this entry name, and SetLastError lets a
    ''' caller read the Win32 error through Marshal.GetLastWin32Error after a False result.
    ''' </summary>
    <DllImport("user32", SetLastError:=True, CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, EntryPoint:="HideCaret")> _
    Public Shared Function HideCaret(ByVal hwnd As System.IntPtr) As Boolean
    End Function
    'Declare Variables

    Dim Rand As New Random
    Dim NRand As New Random

    ''' <summary>
    ''' Next excludes its upper bound, so each of these values is between 1 and 101 inclusive; all
    ''' come from the one Rand instance in declaration order.
    ''' </summary>
    Dim RanNum1 As Integer = Rand.Next(1, 102)
    Dim RanNum2 As Integer = Rand.Next(1, 102)
    Dim RanNum3 As Integer = Rand.Next(1, 102)
    Dim RanNum4 As Integer = Rand.Next(1, 102)
    Dim RanNum5 As Integer = Rand.Next(1, 102)
    Dim RanNum6 As Integer = Rand.Next(1, 102)
    Dim RanNum7 As Integer = Rand.Next(1, 102)
    Dim RanNum8 As Integer = Rand.Next(1, 102)
    Dim RanNum9 As Integer = Rand.Next(1, 102)
    Dim RanNum10 As Integer = Rand.Next(1, 102)
    Dim RanNum11 As Integer = Rand.Next(1, 102)
    Dim RanNum12 As Integer = Rand.Next(1, 102)
    Dim RanNum13 As Integer = Rand.Next(1, 102)
    Dim RanNum14 As Integer = Rand.Next(1, 102)
    Dim RanNum15 As Integer = Rand.Next(1, 102)
    Dim RanNum16 As Integer = Rand.Next(1, 102)
    Dim RanNum17 As Integer = Rand.Next(1, 102)
    Dim RanNum18 As Integer = Rand.Next(1, 102)
    Dim RanNum19 As Integer = Rand.Next(1, 102)
    Dim RanNum20 As Integer = Rand.Next(1, 102)
    Dim RanNum21 As Integer = Rand.Next(1, 102)
    Dim RanNum22 As Integer = Rand.Next(1, 102)
    Dim RanNum23 As Integer = Rand.Next(1, 102)
    Dim RanNum24 As Integer = Rand.Next(1, 102)
    Dim RanNum25 As Integer = Rand.Next(1, 102)

    Dim SpinAnim As Integer = 20
    Dim ticker As Integer = 30
    Dim Pass As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
