<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WordTrisGameForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.BtnNext = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.DrillText = New System.Windows.Forms.RichTextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DrillImg = New System.Windows.Forms.PictureBox()
        Me.LblScore = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GameOverPicture = New System.Windows.Forms.PictureBox()
        Me.BtnEventHandler = New System.Windows.Forms.Button()
        Me.WelneZoLogo = New System.Windows.Forms.PictureBox()
        Me.LblType = New System.Windows.Forms.RichTextBox()
        CType(Me.DrillImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackgroundImage = Global.JalvoNor.My.Resources.Resources.Close
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(1224, 12)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(21, 21)
        Me.BtnClose.TabIndex = 3
        Me.BtnClose.UseVisualStyleBackColor = True
        Me.BtnClose.Visible = False
        '
        'BtnNext
        '
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.Location = New System.Drawing.Point(996, 643)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(233, 49)
        Me.BtnNext.TabIndex = 1
        Me.BtnNext.Text = "Next"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(996, 698)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(233, 45)
        Me.BtnCancel.TabIndex = 2
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'DrillText
        '
        Me.DrillText.BackColor = System.Drawing.Color.Black
        Me.DrillText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DrillText.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrillText.ForeColor = System.Drawing.Color.White
        Me.DrillText.Location = New System.Drawing.Point(284, 11)
        Me.DrillText.Multiline = False
        Me.DrillText.Name = "DrillText"
        Me.DrillText.ReadOnly = True
        Me.DrillText.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.DrillText.ShortcutsEnabled = False
        Me.DrillText.Size = New System.Drawing.Size(188, 21)
        Me.DrillText.TabIndex = 140
        Me.DrillText.Text = "Example Studio"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'DrillImg
        '
        Me.DrillImg.Image = Global.JalvoNor.My.Resources.Resources.WordTrisBlackBar
        Me.DrillImg.Location = New System.Drawing.Point(268, 7)
        Me.DrillImg.Name = "DrillImg"
        Me.DrillImg.Size = New System.Drawing.Size(219, 30)
        Me.DrillImg.TabIndex = 141
        Me.DrillImg.TabStop = False
        '
        'LblScore
        '
        Me.LblScore.AutoSize = True
        Me.LblScore.BackColor = System.Drawing.Color.Transparent
        Me.LblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblScore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblScore.Location = New System.Drawing.Point(1081, 160)
        Me.LblScore.Name = "LblScore"
        Me.LblScore.Size = New System.Drawing.Size(27, 29)
        Me.LblScore.TabIndex = 148
        Me.LblScore.Text = "0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Image = Global.JalvoNor.My.Resources.Resources.WordTrisWhiteBar
        Me.Label1.Location = New System.Drawing.Point(269, 337)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 30)
        Me.Label1.TabIndex = 151
        Me.Label1.Text = "Example Studio"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Image = Global.JalvoNor.My.Resources.Resources.WordTrisWhiteBar
        Me.Label2.Location = New System.Drawing.Point(269, 307)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(219, 30)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "Example Studio"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Image = Global.JalvoNor.My.Resources.Resources.WordTrisWhiteBar
        Me.Label3.Location = New System.Drawing.Point(269, 277)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(219, 30)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "Example Studio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Image = Global.JalvoNor.My.Resources.Resources.WordTrisWhiteBar
        Me.Label4.Location = New System.Drawing.Point(269, 247)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(219, 30)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Example Studio"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Image = Global.JalvoNor.My.Resources.Resources.WordTrisWhiteBar
        Me.Label5.Location = New System.Drawing.Point(269, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 30)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "Example Studio"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Image = Global.JalvoNor.My.Resources.Resources.WordTrisWhiteBar
        Me.Label6.Location = New System.Drawing.Point(269, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(219, 30)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Example Studio"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'GameOverPicture
        '
        Me.GameOverPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameOverPicture.Image = Global.JalvoNor.My.Resources.Resources.GameOver
        Me.GameOverPicture.Location = New System.Drawing.Point(67, 78)
        Me.GameOverPicture.Name = "GameOverPicture"
        Me.GameOverPicture.Size = New System.Drawing.Size(305, 106)
        Me.GameOverPicture.TabIndex = 157
        Me.GameOverPicture.TabStop = False
        Me.GameOverPicture.Visible = False
        '
        'BtnEventHandler
        '
        Me.BtnEventHandler.Location = New System.Drawing.Point(45, 18)
        Me.BtnEventHandler.Name = "BtnEventHandler"
        Me.BtnEventHandler.Size = New System.Drawing.Size(199, 55)
        Me.BtnEventHandler.TabIndex = 0
        Me.BtnEventHandler.Text = "Event Handler"
        Me.BtnEventHandler.UseVisualStyleBackColor = True
        '
        'WelneZoLogo
        '
        Me.WelneZoLogo.Image = Global.JalvoNor.My.Resources.Resources.WelneZo
        Me.WelneZoLogo.Location = New System.Drawing.Point(1037, 501)
        Me.WelneZoLogo.Name = "WelneZoLogo"
        Me.WelneZoLogo.Size = New System.Drawing.Size(171, 61)
        Me.WelneZoLogo.TabIndex = 272
        Me.WelneZoLogo.TabStop = False
        '
        'LblType
        '
        Me.LblType.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LblType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LblType.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblType.ForeColor = System.Drawing.Color.Black
        Me.LblType.Location = New System.Drawing.Point(996, 428)
        Me.LblType.Multiline = False
        Me.LblType.Name = "LblType"
        Me.LblType.ReadOnly = True
        Me.LblType.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.LblType.ShortcutsEnabled = False
        Me.LblType.Size = New System.Drawing.Size(229, 41)
        Me.LblType.TabIndex = 149
        Me.LblType.TabStop = False
        Me.LblType.Text = "Example Studio"
        Me.LblType.Visible = False
        '
        'WordTrisGameForm
        '
        Me.AcceptButton = Me.BtnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.JalvoNor.My.Resources.Resources.BasicRowBG1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(1270, 770)
        Me.Controls.Add(Me.WelneZoLogo)
        Me.Controls.Add(Me.BtnEventHandler)
        Me.Controls.Add(Me.GameOverPicture)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblType)
        Me.Controls.Add(Me.LblScore)
        Me.Controls.Add(Me.DrillText)
        Me.Controls.Add(Me.DrillImg)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "WordTrisGameForm"
        Me.Text = "WordTrisForm"
        CType(Me.DrillImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameOverPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents DrillText As System.Windows.Forms.RichTextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DrillImg As System.Windows.Forms.PictureBox
    Friend WithEvents LblScore As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GameOverPicture As System.Windows.Forms.PictureBox
    Friend WithEvents BtnEventHandler As System.Windows.Forms.Button
    Friend WithEvents WelneZoLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LblType As System.Windows.Forms.RichTextBox
End Class
