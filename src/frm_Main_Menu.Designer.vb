<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Main_Menu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnNewGame = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tbMainPlayerName = New System.Windows.Forms.TextBox()
        Me.btnMinus = New System.Windows.Forms.PictureBox()
        Me.pbPlayerImage = New System.Windows.Forms.PictureBox()
        Me.btnPlus = New System.Windows.Forms.PictureBox()
        Me.btnLoadGame = New System.Windows.Forms.PictureBox()
        Me.btnSaveGame = New System.Windows.Forms.PictureBox()
        Me.btnWebsite = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.PictureBox()
        CType(Me.btnNewGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPlayerImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnLoadGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSaveGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnWebsite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNewGame
        '
        Me.btnNewGame.BackColor = System.Drawing.Color.Transparent
        Me.btnNewGame.BackgroundImage = My.Resources.Resources.New_Game
        Me.btnNewGame.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNewGame.Location = New System.Drawing.Point(338, 259)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(165, 65)
        Me.btnNewGame.TabIndex = 37
        Me.btnNewGame.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Player_Game
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Location = New System.Drawing.Point(336, 168)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(169, 79)
        Me.PictureBox2.TabIndex = 38
        Me.PictureBox2.TabStop = False
        '
        'tbMainPlayerName
        '
        Me.tbMainPlayerName.BackColor = System.Drawing.Color.Snow
        Me.tbMainPlayerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMainPlayerName.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMainPlayerName.Location = New System.Drawing.Point(352, 208)
        Me.tbMainPlayerName.Name = "tbMainPlayerName"
        Me.tbMainPlayerName.Size = New System.Drawing.Size(128, 22)
        Me.tbMainPlayerName.TabIndex = 74
        Me.tbMainPlayerName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnMinus
        '
        Me.btnMinus.BackColor = System.Drawing.Color.Transparent
        Me.btnMinus.BackgroundImage = My.Resources.Resources.btn_Minus
        Me.btnMinus.Location = New System.Drawing.Point(336, 117)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(26, 40)
        Me.btnMinus.TabIndex = 75
        Me.btnMinus.TabStop = False
        '
        'pbPlayerImage
        '
        Me.pbPlayerImage.BackColor = System.Drawing.Color.Transparent
        Me.pbPlayerImage.BackgroundImage = My.Resources.Resources._1
        Me.pbPlayerImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbPlayerImage.Location = New System.Drawing.Point(396, 113)
        Me.pbPlayerImage.Name = "pbPlayerImage"
        Me.pbPlayerImage.Size = New System.Drawing.Size(48, 48)
        Me.pbPlayerImage.TabIndex = 77
        Me.pbPlayerImage.TabStop = False
        '
        'btnPlus
        '
        Me.btnPlus.BackColor = System.Drawing.Color.Transparent
        Me.btnPlus.BackgroundImage = My.Resources.Resources.btn_Plus
        Me.btnPlus.Location = New System.Drawing.Point(475, 117)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(30, 43)
        Me.btnPlus.TabIndex = 78
        Me.btnPlus.TabStop = False
        '
        'btnLoadGame
        '
        Me.btnLoadGame.BackColor = System.Drawing.Color.Transparent
        Me.btnLoadGame.BackgroundImage = My.Resources.Resources.Load_Game
        Me.btnLoadGame.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnLoadGame.Location = New System.Drawing.Point(338, 336)
        Me.btnLoadGame.Name = "btnLoadGame"
        Me.btnLoadGame.Size = New System.Drawing.Size(165, 65)
        Me.btnLoadGame.TabIndex = 79
        Me.btnLoadGame.TabStop = False
        '
        'btnSaveGame
        '
        Me.btnSaveGame.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveGame.BackgroundImage = My.Resources.Resources.Save_Game
        Me.btnSaveGame.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSaveGame.Location = New System.Drawing.Point(338, 413)
        Me.btnSaveGame.Name = "btnSaveGame"
        Me.btnSaveGame.Size = New System.Drawing.Size(165, 65)
        Me.btnSaveGame.TabIndex = 80
        Me.btnSaveGame.TabStop = False
        '
        'btnWebsite
        '
        Me.btnWebsite.BackColor = System.Drawing.Color.Transparent
        Me.btnWebsite.BackgroundImage = My.Resources.Resources.Visit_UOK
        Me.btnWebsite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWebsite.Location = New System.Drawing.Point(338, 490)
        Me.btnWebsite.Name = "btnWebsite"
        Me.btnWebsite.Size = New System.Drawing.Size(165, 65)
        Me.btnWebsite.TabIndex = 81
        Me.btnWebsite.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(321, 596)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 13)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "All Rights Reserved Redfield Studio 2012"
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = My.Resources.Resources.exit_Icon
        Me.btnClose.Location = New System.Drawing.Point(812, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(16, 16)
        Me.btnClose.TabIndex = 86
        Me.btnClose.TabStop = False
        '
        'frm_Main_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.BackgroundImage = My.Resources.Resources._1211167_35271846
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(840, 620)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnWebsite)
        Me.Controls.Add(Me.btnSaveGame)
        Me.Controls.Add(Me.btnLoadGame)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.pbPlayerImage)
        Me.Controls.Add(Me.btnMinus)
        Me.Controls.Add(Me.tbMainPlayerName)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnNewGame)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Main_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main_Menu"
        CType(Me.btnNewGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPlayerImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnLoadGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSaveGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnWebsite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNewGame As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents tbMainPlayerName As System.Windows.Forms.TextBox
    Friend WithEvents btnMinus As System.Windows.Forms.PictureBox
    Friend WithEvents pbPlayerImage As PictureBox
    Friend WithEvents btnPlus As PictureBox
    Friend WithEvents btnLoadGame As PictureBox
    Friend WithEvents btnSaveGame As PictureBox
    Friend WithEvents btnWebsite As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnClose As PictureBox
End Class
