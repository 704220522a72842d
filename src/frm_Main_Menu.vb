' Main menu form where the player picks one of 46 player images, enters a name, and starts, loads
' or saves a game before handing control to frmGame. The chosen image index and the name live in a
' Storage object. The plus and minus buttons wrap that index around, and ChooseImage turns it into
' a picture. Loading and saving run XmlSerializer over the file Slingo.wot in the working
' directory, then set the Load flag and show and refresh frmGame. On form load, the OldGame flag
' decides whether the picture and name are reset or restored.
Imports System.Xml.Serialization
Imports System.IO

Public Class frm_Main_Menu
    ''' <summary>
    ''' Holds the image index, name and the OldGame and Load flags that every handler here reads or
    ''' writes.
    ''' </summary>
    Dim gameStorage As Storage = New Storage

    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click

        ' Steps forward through 1 to 46 and wraps around: 45 becomes 46, and 46 (or 47) becomes 1.
        ' Values above 47 are left unchanged.
        If gameStorage.PlayerImage <= 45 Then
            gameStorage.PlayerImage += 1
        ElseIf gameStorage.PlayerImage <= 47 Then
            gameStorage.PlayerImage = 1
        End If
        ChooseImage()
    End Sub

    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinus.Click

        ' Steps backward and wraps around: 2 becomes 1, and 1 (or anything below it) becomes 46.
        ' Values above 46 are left unchanged.
        If gameStorage.PlayerImage <= 1 Then
            gameStorage.PlayerImage = 46
        ElseIf gameStorage.PlayerImage <= 46 Then
            gameStorage.PlayerImage -= 1
        End If
        ChooseImage()
    End Sub

    Public Sub ChooseImage()
        ' Maps each index from 1 to 46 to a fixed resource image; the resource numbers skip some
        ' values, so the index is not the resource number. Any index outside 1 to 46 matches no
        ' case and leaves the current picture in place.
        Select Case gameStorage.PlayerImage
            Case 1
                pbPlayerImage.BackgroundImage = My.Resources._1
            Case 2
                pbPlayerImage.BackgroundImage = My.Resources._2
            Case 3
                pbPlayerImage.BackgroundImage = My.Resources._5
            Case 4
                pbPlayerImage.BackgroundImage = My.Resources._6
            Case 5
                pbPlayerImage.BackgroundImage = My.Resources._9
            Case 6
                pbPlayerImage.BackgroundImage = My.Resources._10
            Case 7
                pbPlayerImage.BackgroundImage = My.Resources._11
            Case 8
                pbPlayerImage.BackgroundImage = My.Resources._12
            Case 9
                pbPlayerImage.BackgroundImage = My.Resources._13
            Case 10
                pbPlayerImage.BackgroundImage = My.Resources._14
            Case 11
                pbPlayerImage.BackgroundImage = My.Resources._15
            Case 12
                pbPlayerImage.BackgroundImage = My.Resources._16
            Case 13
                pbPlayerImage.BackgroundImage = My.Resources._17
            Case 14
                pbPlayerImage.BackgroundImage = My.Resources._18
            Case 15
                pbPlayerImage.BackgroundImage = My.Resources._19
            Case 16
                pbPlayerImage.BackgroundImage = My.Resources._20
            Case 17
                pbPlayerImage.BackgroundImage = My.Resources._21
            Case 18
                pbPlayerImage.BackgroundImage = My.Resources._22
            Case 19
                pbPlayerImage.BackgroundImage = My.Resources._23
            Case 20
                pbPlayerImage.BackgroundImage = My.Resources._24
            Case 21
                pbPlayerImage.BackgroundImage = My.Resources._25
            Case 22
                pbPlayerImage.BackgroundImage = My.Resources._26
            Case 23
                pbPlayerImage.BackgroundImage = My.Resources._27
            Case 24
                pbPlayerImage.BackgroundImage = My.Resources._28
            Case 25
                pbPlayerImage.BackgroundImage = My.Resources._29
            Case 26
                pbPlayerImage.BackgroundImage = My.Resources._30
            Case 27
                pbPlayerImage.BackgroundImage = My.Resources._31
            Case 28
                pbPlayerImage.BackgroundImage = My.Resources._32
            Case 29
                pbPlayerImage.BackgroundImage = My.Resources._33
            Case 30
                pbPlayerImage.BackgroundImage = My.Resources._34
            Case 31
                pbPlayerImage.BackgroundImage = My.Resources._35
            Case 32
                pbPlayerImage.BackgroundImage = My.Resources._36
            Case 33
                pbPlayerImage.BackgroundImage = My.Resources._37
            Case 34
                pbPlayerImage.BackgroundImage = My.Resources._38
            Case 35
                pbPlayerImage.BackgroundImage = My.Resources._39
            Case 36
                pbPlayerImage.BackgroundImage = My.Resources._40
            Case 37
                pbPlayerImage.BackgroundImage = My.Resources._41
            Case 38
                pbPlayerImage.BackgroundImage = My.Resources._42
            Case 39
                pbPlayerImage.BackgroundImage = My.Resources._43
            Case 40
                pbPlayerImage.BackgroundImage = My.Resources._44
            Case 41
                pbPlayerImage.BackgroundImage = My.Resources._45
            Case 42
                pbPlayerImage.BackgroundImage = My.Resources._46
            Case 43
                pbPlayerImage.BackgroundImage = My.Resources._47
            Case 44
                pbPlayerImage.BackgroundImage = My.Resources._48
            Case 45
                pbPlayerImage.BackgroundImage = My.Resources._49
            Case 46
                pbPlayerImage.BackgroundImage = My.Resources._50

        End Select
    End Sub

    Private Sub btnNewGame_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewGame.Click

        ' The placeholder text counts as no name, so the player must type over it before a new
        ' game can start.
        If tbMainPlayerName.Text = "" Or tbMainPlayerName.Text = "Enter Name" Then
            MsgBox("Please enter your name")
        Else
            gameStorage.Name = tbMainPlayerName.Text
            ' Marks this as a fresh game rather than a restored one before frmGame is opened.
            gameStorage.OldGame = False
            frmGame.Show()
            Me.Close()
        End If
    End Sub

    Private Sub frm_Main_Menu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A fresh start resets the picture to index 1 and stores the placeholder name. A returning
        ' player instead gets the stored image redrawn and the stored name put back into the text
        ' box.
        If Not gameStorage.OldGame Then
            gameStorage.PlayerImage = 1
            ChooseImage()
            gameStorage.Name = "Enter Name"
        ElseIf gameStorage.OldGame Then
            ChooseImage()
            tbMainPlayerName.Text = gameStorage.Name
        End If

    End Sub

    Private Sub btnLoadGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadGame.Click
        Dim reader As New XmlSerializer(GetType(Storage))
        ' FileMode.Open requires Slingo.wot to exist in the current working directory; if it is
        ' missing, the constructor throws and nothing after it runs.
        Dim file As New FileStream("Slingo.wot", FileMode.Open)
        ' Storage's setters write its Shared fields, so reading the file fills the game in play.
        reader.Deserialize(file)
        file.Close()
        ' Set before frmGame is shown, so the game form can tell that its state came from a file.
        gameStorage.Load = True

        frmGame.Show()
        ' Called after Show so the already visible game form picks up the newly loaded values.
        frmGame.UpdateInfo()
        Me.Close()
    End Sub

    Private Sub btnSaveGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveGame.Click
        Dim writer As New XmlSerializer(GetType(Storage))
        Dim file As New StreamWriter("Slingo.wot")
        ' Writes a newly created Storage rather than gameStorage, so the file holds whatever that
        ' new object's getters return. StreamWriter creates or overwrites Slingo.wot.
        writer.Serialize(file, New Storage)
        file.Close()
        gameStorage.Load = True

        frmGame.Show()
        frmGame.UpdateInfo()
        Me.Close()
    End Sub

    Private Sub btnWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWebsite.Click
        ' Asks the desktop's default opener, xdg-open, to display the web page.
        Process.Start("xdg-open", "http://www.redfield.example")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
