''' <summary>
''' Drives the program's own forms as a person would: the My.Forms default instances, the shared
''' Storage, and each control's or timer's own event, so the handlers run through their Handles.
''' </summary>
Module Ui
    Public ReadOnly Game As New Storage

    Function Forms() As Masters_of_Slingo.My.MyProject.MyForms
        Return Masters_of_Slingo.My.MyProject.Forms
    End Function

    ''' <summary>Raises a control's, form's or timer's event through its protected OnX method.</summary>
    Sub Raise(ByVal target As Object, ByVal onEvent As String, Optional ByVal args As EventArgs = Nothing)
        Dim method = target.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        method.Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>Reads a property that the program's base classes keep protected.</summary>
    Function Hidden(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(target)
    End Function

    Sub Click(ByVal control As Control)
        Raise(control, "OnClick")
    End Sub

    ''' <summary>Pumps the message loop, so timers tick, until the condition holds or 10 s pass.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Not condition() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(condition())
    End Sub

    ''' <summary>Opens the board on a freshly dealt game.</summary>
    Function Deal() As frmGame
        Game.OldGame = False
        Game.Load = False
        Forms.frmGame.Show()
        Return Forms.frmGame
    End Function

    Function IsOpen(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any()
    End Function
End Module

''' <summary>Closes every window a test left open.</summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub
End Class
