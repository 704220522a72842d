<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbSFXOff = New System.Windows.Forms.RadioButton()
        Me.rbSFXOn = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbBackMusicOff = New System.Windows.Forms.RadioButton()
        Me.rbBackMusicOn = New System.Windows.Forms.RadioButton()
        Me.btnClose = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Ravie", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(87, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Game Options"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(151, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Sound FX"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.rbSFXOff)
        Me.GroupBox1.Controls.Add(Me.rbSFXOn)
        Me.GroupBox1.Location = New System.Drawing.Point(103, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 47)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'rbSFXOff
        '
        Me.rbSFXOff.AutoSize = True
        Me.rbSFXOff.Location = New System.Drawing.Point(108, 17)
        Me.rbSFXOff.Name = "rbSFXOff"
        Me.rbSFXOff.Size = New System.Drawing.Size(39, 17)
        Me.rbSFXOff.TabIndex = 4
        Me.rbSFXOff.TabStop = True
        Me.rbSFXOff.Text = "Off"
        Me.rbSFXOff.UseVisualStyleBackColor = True
        '
        'rbSFXOn
        '
        Me.rbSFXOn.AutoSize = True
        Me.rbSFXOn.Location = New System.Drawing.Point(23, 17)
        Me.rbSFXOn.Name = "rbSFXOn"
        Me.rbSFXOn.Size = New System.Drawing.Size(39, 17)
        Me.rbSFXOn.TabIndex = 3
        Me.rbSFXOn.TabStop = True
        Me.rbSFXOn.Text = "On"
        Me.rbSFXOn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(121, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Background Music"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.rbBackMusicOff)
        Me.GroupBox2.Controls.Add(Me.rbBackMusicOn)
        Me.GroupBox2.Location = New System.Drawing.Point(103, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(170, 47)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'rbBackMusicOff
        '
        Me.rbBackMusicOff.AutoSize = True
        Me.rbBackMusicOff.Location = New System.Drawing.Point(108, 17)
        Me.rbBackMusicOff.Name = "rbBackMusicOff"
        Me.rbBackMusicOff.Size = New System.Drawing.Size(39, 17)
        Me.rbBackMusicOff.TabIndex = 4
        Me.rbBackMusicOff.TabStop = True
        Me.rbBackMusicOff.Text = "Off"
        Me.rbBackMusicOff.UseVisualStyleBackColor = True
        '
        'rbBackMusicOn
        '
        Me.rbBackMusicOn.AutoSize = True
        Me.rbBackMusicOn.Location = New System.Drawing.Point(23, 17)
        Me.rbBackMusicOn.Name = "rbBackMusicOn"
        Me.rbBackMusicOn.Size = New System.Drawing.Size(39, 17)
        Me.rbBackMusicOn.TabIndex = 3
        Me.rbBackMusicOn.TabStop = True
        Me.rbBackMusicOn.Text = "On"
        Me.rbBackMusicOn.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = Global.Masters_of_Slingo.My.Resources.Resources.exit_Icon
        Me.btnClose.Location = New System.Drawing.Point(348, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(16, 16)
        Me.btnClose.TabIndex = 5
        Me.btnClose.TabStop = False
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.BackgroundImage = Global.Masters_of_Slingo.My.Resources.Resources.Background_Game_Options
        Me.ClientSize = New System.Drawing.Size(376, 306)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Options"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSFXOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbSFXOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbBackMusicOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbBackMusicOn As System.Windows.Forms.RadioButton
    Friend WithEvents btnClose As System.Windows.Forms.PictureBox
End Class
