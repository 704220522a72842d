<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Credits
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
        Me.components = New System.ComponentModel.Container()
        Me.CycleCredits = New System.Windows.Forms.Timer(Me.components)
        Me.lblTop = New System.Windows.Forms.Label()
        Me.tbCreditsList = New System.Windows.Forms.TextBox()
        Me.btnClose = New System.Windows.Forms.PictureBox()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CycleCredits
        '
        Me.CycleCredits.Interval = 3000
        '
        'lblTop
        '
        Me.lblTop.AutoSize = True
        Me.lblTop.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTop.Location = New System.Drawing.Point(155, 12)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(66, 22)
        Me.lblTop.TabIndex = 0
        Me.lblTop.Text = "Credits"
        '
        'tbCreditsList
        '
        Me.tbCreditsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCreditsList.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCreditsList.Location = New System.Drawing.Point(26, 62)
        Me.tbCreditsList.Multiline = True
        Me.tbCreditsList.Name = "tbCreditsList"
        Me.tbCreditsList.Size = New System.Drawing.Size(324, 211)
        Me.tbCreditsList.TabIndex = 1
        Me.tbCreditsList.Text = "Masters Of Slingo"
        Me.tbCreditsList.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = Global.Masters_of_Slingo.My.Resources.Resources.exit_Icon
        Me.btnClose.Location = New System.Drawing.Point(348, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(16, 16)
        Me.btnClose.TabIndex = 86
        Me.btnClose.TabStop = False
        '
        'Credits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Snow
        Me.BackgroundImage = Global.Masters_of_Slingo.My.Resources.Resources.Background_Game_Options
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(376, 306)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tbCreditsList)
        Me.Controls.Add(Me.lblTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Credits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credits"
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CycleCredits As System.Windows.Forms.Timer
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents tbCreditsList As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.PictureBox

End Class
