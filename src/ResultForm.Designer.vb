<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResultForm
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
        Me.BtnClose = New System.Windows.Forms.Button
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.PicTimeUsed = New System.Windows.Forms.PictureBox
        Me.PicGrossSpeed = New System.Windows.Forms.PictureBox
        Me.PicAccuracy = New System.Windows.Forms.PictureBox
        Me.PicNetSpeed = New System.Windows.Forms.PictureBox
        Me.LblTimeUsed = New System.Windows.Forms.Label
        Me.LblGrossSpeed = New System.Windows.Forms.Label
        Me.LblAccuracy = New System.Windows.Forms.Label
        Me.LblNetSpeed = New System.Windows.Forms.Label
        Me.InstitueLogo = New System.Windows.Forms.PictureBox
        Me.WelneZoLogo = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LblUserName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PicExerciseResult = New System.Windows.Forms.PictureBox
        CType(Me.PicTimeUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGrossSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicNetSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicExerciseResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackgroundImage = My.Resources.Resources.Close
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(1237, 12)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(21, 21)
        Me.BtnClose.TabIndex = 2
        Me.BtnClose.UseVisualStyleBackColor = True
        Me.BtnClose.Visible = False
        '
        'BtnOK
        '
        Me.BtnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.Location = New System.Drawing.Point(997, 568)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(228, 46)
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(997, 620)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(228, 42)
        Me.BtnCancel.TabIndex = 1
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'PicTimeUsed
        '
        Me.PicTimeUsed.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PicTimeUsed.Image = My.Resources.Resources.Right
        Me.PicTimeUsed.Location = New System.Drawing.Point(581, 255)
        Me.PicTimeUsed.Name = "PicTimeUsed"
        Me.PicTimeUsed.Size = New System.Drawing.Size(99, 25)
        Me.PicTimeUsed.TabIndex = 199
        Me.PicTimeUsed.TabStop = False
        Me.PicTimeUsed.Visible = False
        '
        'PicGrossSpeed
        '
        Me.PicGrossSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PicGrossSpeed.Image = My.Resources.Resources.Right
        Me.PicGrossSpeed.Location = New System.Drawing.Point(581, 278)
        Me.PicGrossSpeed.Name = "PicGrossSpeed"
        Me.PicGrossSpeed.Size = New System.Drawing.Size(99, 25)
        Me.PicGrossSpeed.TabIndex = 200
        Me.PicGrossSpeed.TabStop = False
        Me.PicGrossSpeed.Visible = False
        '
        'PicAccuracy
        '
        Me.PicAccuracy.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PicAccuracy.Image = My.Resources.Resources.Right
        Me.PicAccuracy.Location = New System.Drawing.Point(581, 301)
        Me.PicAccuracy.Name = "PicAccuracy"
        Me.PicAccuracy.Size = New System.Drawing.Size(99, 25)
        Me.PicAccuracy.TabIndex = 201
        Me.PicAccuracy.TabStop = False
        Me.PicAccuracy.Visible = False
        '
        'PicNetSpeed
        '
        Me.PicNetSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.PicNetSpeed.Image = My.Resources.Resources.Right
        Me.PicNetSpeed.Location = New System.Drawing.Point(581, 324)
        Me.PicNetSpeed.Name = "PicNetSpeed"
        Me.PicNetSpeed.Size = New System.Drawing.Size(99, 25)
        Me.PicNetSpeed.TabIndex = 202
        Me.PicNetSpeed.TabStop = False
        Me.PicNetSpeed.Visible = False
        '
        'LblTimeUsed
        '
        Me.LblTimeUsed.AutoSize = True
        Me.LblTimeUsed.BackColor = System.Drawing.Color.Transparent
        Me.LblTimeUsed.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeUsed.ForeColor = System.Drawing.Color.Black
        Me.LblTimeUsed.Location = New System.Drawing.Point(467, 254)
        Me.LblTimeUsed.Name = "LblTimeUsed"
        Me.LblTimeUsed.Size = New System.Drawing.Size(60, 17)
        Me.LblTimeUsed.TabIndex = 3
        Me.LblTimeUsed.Text = "00:00:00"
        '
        'LblGrossSpeed
        '
        Me.LblGrossSpeed.AutoSize = True
        Me.LblGrossSpeed.BackColor = System.Drawing.Color.Transparent
        Me.LblGrossSpeed.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGrossSpeed.ForeColor = System.Drawing.Color.Black
        Me.LblGrossSpeed.Location = New System.Drawing.Point(467, 279)
        Me.LblGrossSpeed.Name = "LblGrossSpeed"
        Me.LblGrossSpeed.Size = New System.Drawing.Size(54, 17)
        Me.LblGrossSpeed.TabIndex = 4
        Me.LblGrossSpeed.Text = "00 wpm"
        '
        'LblAccuracy
        '
        Me.LblAccuracy.AutoSize = True
        Me.LblAccuracy.BackColor = System.Drawing.Color.Transparent
        Me.LblAccuracy.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAccuracy.ForeColor = System.Drawing.Color.Black
        Me.LblAccuracy.Location = New System.Drawing.Point(467, 304)
        Me.LblAccuracy.Name = "LblAccuracy"
        Me.LblAccuracy.Size = New System.Drawing.Size(41, 17)
        Me.LblAccuracy.TabIndex = 5
        Me.LblAccuracy.Text = "00 %"
        '
        'LblNetSpeed
        '
        Me.LblNetSpeed.AutoSize = True
        Me.LblNetSpeed.BackColor = System.Drawing.Color.Transparent
        Me.LblNetSpeed.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNetSpeed.ForeColor = System.Drawing.Color.Black
        Me.LblNetSpeed.Location = New System.Drawing.Point(467, 329)
        Me.LblNetSpeed.Name = "LblNetSpeed"
        Me.LblNetSpeed.Size = New System.Drawing.Size(54, 17)
        Me.LblNetSpeed.TabIndex = 6
        Me.LblNetSpeed.Text = "00 wpm"
        '
        'InstitueLogo
        '
        Me.InstitueLogo.Image = My.Resources.Resources.InstituteLogo
        Me.InstitueLogo.Location = New System.Drawing.Point(1087, 42)
        Me.InstitueLogo.Name = "InstitueLogo"
        Me.InstitueLogo.Size = New System.Drawing.Size(171, 61)
        Me.InstitueLogo.TabIndex = 270
        Me.InstitueLogo.TabStop = False
        Me.InstitueLogo.Visible = False
        '
        'WelneZoLogo
        '
        Me.WelneZoLogo.Image = My.Resources.Resources.WelneZo
        Me.WelneZoLogo.Location = New System.Drawing.Point(1023, 456)
        Me.WelneZoLogo.Name = "WelneZoLogo"
        Me.WelneZoLogo.Size = New System.Drawing.Size(171, 61)
        Me.WelneZoLogo.TabIndex = 269
        Me.WelneZoLogo.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(52, 620)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(863, 73)
        Me.PictureBox2.TabIndex = 271
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'LblUserName
        '
        Me.LblUserName.AutoSize = True
        Me.LblUserName.BackColor = System.Drawing.Color.Transparent
        Me.LblUserName.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUserName.ForeColor = System.Drawing.Color.Black
        Me.LblUserName.Location = New System.Drawing.Point(467, 229)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.Size = New System.Drawing.Size(98, 17)
        Me.LblUserName.TabIndex = 272
        Me.LblUserName.Text = "Smart Student"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(281, 229)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 17)
        Me.Label2.TabIndex = 273
        Me.Label2.Text = "User Name               -"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(281, 279)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 17)
        Me.Label3.TabIndex = 274
        Me.Label3.Text = "Gross Speed             -"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(281, 329)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 17)
        Me.Label4.TabIndex = 276
        Me.Label4.Text = "Net Speed                 -"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(281, 304)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 17)
        Me.Label5.TabIndex = 275
        Me.Label5.Text = "Accuracy                  -"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(281, 254)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(141, 17)
        Me.Label6.TabIndex = 277
        Me.Label6.Text = "Time Used                -"
        '
        'PicExerciseResult
        '
        Me.PicExerciseResult.Image = My.Resources.Resources.JalvoNor
        Me.PicExerciseResult.Location = New System.Drawing.Point(235, 141)
        Me.PicExerciseResult.Name = "PicExerciseResult"
        Me.PicExerciseResult.Size = New System.Drawing.Size(521, 64)
        Me.PicExerciseResult.TabIndex = 198
        Me.PicExerciseResult.TabStop = False
        Me.PicExerciseResult.Visible = False
        '
        'ResultForm
        '
        Me.AcceptButton = Me.BtnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BasicRowBG1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(1270, 770)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblUserName)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.InstitueLogo)
        Me.Controls.Add(Me.WelneZoLogo)
        Me.Controls.Add(Me.LblNetSpeed)
        Me.Controls.Add(Me.LblAccuracy)
        Me.Controls.Add(Me.LblGrossSpeed)
        Me.Controls.Add(Me.LblTimeUsed)
        Me.Controls.Add(Me.PicNetSpeed)
        Me.Controls.Add(Me.PicAccuracy)
        Me.Controls.Add(Me.PicGrossSpeed)
        Me.Controls.Add(Me.PicTimeUsed)
        Me.Controls.Add(Me.PicExerciseResult)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "ResultForm"
        Me.Text = "JalvoNor"
        CType(Me.PicTimeUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGrossSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicNetSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicExerciseResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents PicTimeUsed As System.Windows.Forms.PictureBox
    Friend WithEvents PicGrossSpeed As System.Windows.Forms.PictureBox
    Friend WithEvents PicAccuracy As System.Windows.Forms.PictureBox
    Friend WithEvents PicNetSpeed As System.Windows.Forms.PictureBox
    Friend WithEvents LblTimeUsed As System.Windows.Forms.Label
    Friend WithEvents LblGrossSpeed As System.Windows.Forms.Label
    Friend WithEvents LblAccuracy As System.Windows.Forms.Label
    Friend WithEvents LblNetSpeed As System.Windows.Forms.Label
    Friend WithEvents InstitueLogo As System.Windows.Forms.PictureBox
    Friend WithEvents WelneZoLogo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblUserName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PicExerciseResult As System.Windows.Forms.PictureBox
End Class
