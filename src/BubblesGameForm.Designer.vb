<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BubblesGameForm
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
        Me.BtnEventHandler = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.BtnNext = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblScore = New System.Windows.Forms.Label()
        Me.picMissed = New System.Windows.Forms.PictureBox()
        Me.GameOverPicture = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Bubble1 = New System.Windows.Forms.Label()
        Me.Bubble2 = New System.Windows.Forms.Label()
        Me.Bubble3 = New System.Windows.Forms.Label()
        Me.Bubble4 = New System.Windows.Forms.Label()
        Me.Bubble5 = New System.Windows.Forms.Label()
        Me.Bubble6 = New System.Windows.Forms.Label()
        CType(Me.picMissed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'BtnClose
        '
        Me.BtnClose.BackgroundImage = My.Resources.Resources.CloseBubbles
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(1237, 12)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(21, 21)
        Me.BtnClose.TabIndex = 3
        Me.BtnClose.TabStop = False
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'BtnNext
        '
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.Location = New System.Drawing.Point(1060, 660)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(174, 33)
        Me.BtnNext.TabIndex = 1
        Me.BtnNext.Text = "Next"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(1060, 699)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(174, 29)
        Me.BtnCancel.TabIndex = 2
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label19.Location = New System.Drawing.Point(1060, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 30)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Score "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScore
        '
        Me.lblScore.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.lblScore.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblScore.Location = New System.Drawing.Point(1127, 160)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(107, 30)
        Me.lblScore.TabIndex = 5
        Me.lblScore.Text = "0"
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picMissed
        '
        Me.picMissed.Image = My.Resources.Resources.Missed0
        Me.picMissed.Location = New System.Drawing.Point(1060, 120)
        Me.picMissed.Name = "picMissed"
        Me.picMissed.Size = New System.Drawing.Size(206, 30)
        Me.picMissed.TabIndex = 6
        Me.picMissed.TabStop = False
        '
        'GameOverPicture
        '
        Me.GameOverPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameOverPicture.Image = My.Resources.Resources.GameOver
        Me.GameOverPicture.Location = New System.Drawing.Point(380, 300)
        Me.GameOverPicture.Name = "GameOverPicture"
        Me.GameOverPicture.Size = New System.Drawing.Size(305, 106)
        Me.GameOverPicture.TabIndex = 7
        Me.GameOverPicture.TabStop = False
        Me.GameOverPicture.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'Bubble1
        '
        Me.Bubble1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Bubble1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bubble1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Bubble1.Location = New System.Drawing.Point(250, 680)
        Me.Bubble1.Name = "Bubble1"
        Me.Bubble1.Size = New System.Drawing.Size(44, 44)
        Me.Bubble1.TabIndex = 11
        Me.Bubble1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bubble1.Visible = False
        '
        'Bubble2
        '
        Me.Bubble2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Bubble2.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bubble2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Bubble2.Location = New System.Drawing.Point(400, 680)
        Me.Bubble2.Name = "Bubble2"
        Me.Bubble2.Size = New System.Drawing.Size(44, 44)
        Me.Bubble2.TabIndex = 12
        Me.Bubble2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bubble2.Visible = False
        '
        'Bubble3
        '
        Me.Bubble3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Bubble3.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bubble3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Bubble3.Location = New System.Drawing.Point(550, 680)
        Me.Bubble3.Name = "Bubble3"
        Me.Bubble3.Size = New System.Drawing.Size(44, 44)
        Me.Bubble3.TabIndex = 13
        Me.Bubble3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bubble3.Visible = False
        '
        'Bubble4
        '
        Me.Bubble4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Bubble4.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bubble4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Bubble4.Location = New System.Drawing.Point(700, 680)
        Me.Bubble4.Name = "Bubble4"
        Me.Bubble4.Size = New System.Drawing.Size(44, 44)
        Me.Bubble4.TabIndex = 14
        Me.Bubble4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bubble4.Visible = False
        '
        'Bubble5
        '
        Me.Bubble5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Bubble5.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bubble5.ForeColor = System.Drawing.Color.DarkBlue
        Me.Bubble5.Location = New System.Drawing.Point(850, 680)
        Me.Bubble5.Name = "Bubble5"
        Me.Bubble5.Size = New System.Drawing.Size(44, 44)
        Me.Bubble5.TabIndex = 15
        Me.Bubble5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bubble5.Visible = False
        '
        'Bubble6
        '
        Me.Bubble6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Bubble6.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bubble6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Bubble6.Location = New System.Drawing.Point(1000, 680)
        Me.Bubble6.Name = "Bubble6"
        Me.Bubble6.Size = New System.Drawing.Size(44, 44)
        Me.Bubble6.TabIndex = 16
        Me.Bubble6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Bubble6.Visible = False
        '
        'BubblesGameForm
        '
        Me.AcceptButton = Me.BtnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BasicRowBG1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(1270, 770)
        Me.Controls.Add(Me.Bubble1)
        Me.Controls.Add(Me.Bubble2)
        Me.Controls.Add(Me.Bubble3)
        Me.Controls.Add(Me.Bubble4)
        Me.Controls.Add(Me.Bubble5)
        Me.Controls.Add(Me.Bubble6)
        Me.Controls.Add(Me.GameOverPicture)
        Me.Controls.Add(Me.picMissed)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnEventHandler)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BubblesGameForm"
        Me.Text = "BubblesGameForm"
        CType(Me.picMissed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameOverPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnEventHandler As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents picMissed As System.Windows.Forms.PictureBox
    Friend WithEvents GameOverPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Bubble1 As System.Windows.Forms.Label
    Friend WithEvents Bubble2 As System.Windows.Forms.Label
    Friend WithEvents Bubble3 As System.Windows.Forms.Label
    Friend WithEvents Bubble4 As System.Windows.Forms.Label
    Friend WithEvents Bubble5 As System.Windows.Forms.Label
    Friend WithEvents Bubble6 As System.Windows.Forms.Label
End Class
