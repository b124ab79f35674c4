<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageCollectionForm4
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
        Me.CloudMissed0 = New System.Windows.Forms.PictureBox()
        Me.TouchTypingBasicImage5 = New System.Windows.Forms.PictureBox()
        Me.TouchTypingBasicImage4 = New System.Windows.Forms.PictureBox()
        Me.TouchTypingBasicImage3 = New System.Windows.Forms.PictureBox()
        Me.TouchTypingBasicImage2 = New System.Windows.Forms.PictureBox()
        Me.TouchTypingBasicImage1 = New System.Windows.Forms.PictureBox()
        Me.CloudMissed1 = New System.Windows.Forms.PictureBox()
        Me.CloudMissed2 = New System.Windows.Forms.PictureBox()
        Me.CloudMissed3 = New System.Windows.Forms.PictureBox()
        Me.CloudMissed4 = New System.Windows.Forms.PictureBox()
        Me.CloudMissed5 = New System.Windows.Forms.PictureBox()
        Me.CloudMissed6 = New System.Windows.Forms.PictureBox()
        Me.ErgonomicsImage5 = New System.Windows.Forms.PictureBox()
        Me.ErgonomicsImage4 = New System.Windows.Forms.PictureBox()
        Me.ErgonomicsImage3 = New System.Windows.Forms.PictureBox()
        Me.ErgonomicsImage2 = New System.Windows.Forms.PictureBox()
        Me.ErgonomicsImage1 = New System.Windows.Forms.PictureBox()
        CType(Me.CloudMissed0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchTypingBasicImage5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchTypingBasicImage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchTypingBasicImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchTypingBasicImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TouchTypingBasicImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudMissed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudMissed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudMissed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudMissed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudMissed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudMissed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgonomicsImage5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgonomicsImage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgonomicsImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgonomicsImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErgonomicsImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CloudMissed0
        '
        Me.CloudMissed0.Image = My.Resources.Resources.CloudMissed0
        Me.CloudMissed0.Location = New System.Drawing.Point(4, 326)
        Me.CloudMissed0.Name = "CloudMissed0"
        Me.CloudMissed0.Size = New System.Drawing.Size(135, 28)
        Me.CloudMissed0.TabIndex = 5
        Me.CloudMissed0.TabStop = False
        '
        'TouchTypingBasicImage5
        '
        Me.TouchTypingBasicImage5.BackgroundImage = My.Resources.Resources.TouchTypingBasic5
        Me.TouchTypingBasicImage5.Location = New System.Drawing.Point(640, 2)
        Me.TouchTypingBasicImage5.Name = "TouchTypingBasicImage5"
        Me.TouchTypingBasicImage5.Size = New System.Drawing.Size(153, 145)
        Me.TouchTypingBasicImage5.TabIndex = 4
        Me.TouchTypingBasicImage5.TabStop = False
        '
        'TouchTypingBasicImage4
        '
        Me.TouchTypingBasicImage4.BackgroundImage = My.Resources.Resources.TouchTypingBasic4
        Me.TouchTypingBasicImage4.Location = New System.Drawing.Point(481, 2)
        Me.TouchTypingBasicImage4.Name = "TouchTypingBasicImage4"
        Me.TouchTypingBasicImage4.Size = New System.Drawing.Size(153, 145)
        Me.TouchTypingBasicImage4.TabIndex = 3
        Me.TouchTypingBasicImage4.TabStop = False
        '
        'TouchTypingBasicImage3
        '
        Me.TouchTypingBasicImage3.BackgroundImage = My.Resources.Resources.TouchTypingBasic3
        Me.TouchTypingBasicImage3.Location = New System.Drawing.Point(322, 2)
        Me.TouchTypingBasicImage3.Name = "TouchTypingBasicImage3"
        Me.TouchTypingBasicImage3.Size = New System.Drawing.Size(153, 145)
        Me.TouchTypingBasicImage3.TabIndex = 2
        Me.TouchTypingBasicImage3.TabStop = False
        '
        'TouchTypingBasicImage2
        '
        Me.TouchTypingBasicImage2.BackgroundImage = My.Resources.Resources.TouchTypingBasic2
        Me.TouchTypingBasicImage2.Location = New System.Drawing.Point(163, 2)
        Me.TouchTypingBasicImage2.Name = "TouchTypingBasicImage2"
        Me.TouchTypingBasicImage2.Size = New System.Drawing.Size(153, 145)
        Me.TouchTypingBasicImage2.TabIndex = 1
        Me.TouchTypingBasicImage2.TabStop = False
        '
        'TouchTypingBasicImage1
        '
        Me.TouchTypingBasicImage1.BackgroundImage = My.Resources.Resources.TouchTypingBasic1
        Me.TouchTypingBasicImage1.Location = New System.Drawing.Point(4, 2)
        Me.TouchTypingBasicImage1.Name = "TouchTypingBasicImage1"
        Me.TouchTypingBasicImage1.Size = New System.Drawing.Size(153, 145)
        Me.TouchTypingBasicImage1.TabIndex = 0
        Me.TouchTypingBasicImage1.TabStop = False
        '
        'CloudMissed1
        '
        Me.CloudMissed1.Image = My.Resources.Resources.CloudMissed1
        Me.CloudMissed1.Location = New System.Drawing.Point(4, 360)
        Me.CloudMissed1.Name = "CloudMissed1"
        Me.CloudMissed1.Size = New System.Drawing.Size(135, 28)
        Me.CloudMissed1.TabIndex = 6
        Me.CloudMissed1.TabStop = False
        '
        'CloudMissed2
        '
        Me.CloudMissed2.Image = My.Resources.Resources.CloudMissed2
        Me.CloudMissed2.Location = New System.Drawing.Point(4, 394)
        Me.CloudMissed2.Name = "CloudMissed2"
        Me.CloudMissed2.Size = New System.Drawing.Size(135, 28)
        Me.CloudMissed2.TabIndex = 7
        Me.CloudMissed2.TabStop = False
        '
        'CloudMissed3
        '
        Me.CloudMissed3.Image = My.Resources.Resources.CloudMissed3
        Me.CloudMissed3.Location = New System.Drawing.Point(4, 428)
        Me.CloudMissed3.Name = "CloudMissed3"
        Me.CloudMissed3.Size = New System.Drawing.Size(135, 28)
        Me.CloudMissed3.TabIndex = 8
        Me.CloudMissed3.TabStop = False
        '
        'CloudMissed4
        '
        Me.CloudMissed4.Image = My.Resources.Resources.CloudMissed4
        Me.CloudMissed4.Location = New System.Drawing.Point(4, 462)
        Me.CloudMissed4.Name = "CloudMissed4"
        Me.CloudMissed4.Size = New System.Drawing.Size(135, 28)
        Me.CloudMissed4.TabIndex = 9
        Me.CloudMissed4.TabStop = False
        '
        'CloudMissed5
        '
        Me.CloudMissed5.Image = My.Resources.Resources.CloudMissed5
        Me.CloudMissed5.Location = New System.Drawing.Point(4, 496)
        Me.CloudMissed5.Name = "CloudMissed5"
        Me.CloudMissed5.Size = New System.Drawing.Size(135, 28)
        Me.CloudMissed5.TabIndex = 10
        Me.CloudMissed5.TabStop = False
        '
        'CloudMissed6
        '
        Me.CloudMissed6.Image = My.Resources.Resources.CloudMissed6
        Me.CloudMissed6.Location = New System.Drawing.Point(4, 530)
        Me.CloudMissed6.Name = "CloudMissed6"
        Me.CloudMissed6.Size = New System.Drawing.Size(135, 28)
        Me.CloudMissed6.TabIndex = 11
        Me.CloudMissed6.TabStop = False
        '
        'ErgonomicsImage5
        '
        Me.ErgonomicsImage5.BackgroundImage = My.Resources.Resources.Ergonomics5
        Me.ErgonomicsImage5.Location = New System.Drawing.Point(640, 153)
        Me.ErgonomicsImage5.Name = "ErgonomicsImage5"
        Me.ErgonomicsImage5.Size = New System.Drawing.Size(153, 145)
        Me.ErgonomicsImage5.TabIndex = 16
        Me.ErgonomicsImage5.TabStop = False
        '
        'ErgonomicsImage4
        '
        Me.ErgonomicsImage4.BackgroundImage = My.Resources.Resources.Ergonomics4
        Me.ErgonomicsImage4.Location = New System.Drawing.Point(481, 153)
        Me.ErgonomicsImage4.Name = "ErgonomicsImage4"
        Me.ErgonomicsImage4.Size = New System.Drawing.Size(153, 145)
        Me.ErgonomicsImage4.TabIndex = 15
        Me.ErgonomicsImage4.TabStop = False
        '
        'ErgonomicsImage3
        '
        Me.ErgonomicsImage3.BackgroundImage = My.Resources.Resources.Ergonomics3
        Me.ErgonomicsImage3.Location = New System.Drawing.Point(322, 153)
        Me.ErgonomicsImage3.Name = "ErgonomicsImage3"
        Me.ErgonomicsImage3.Size = New System.Drawing.Size(153, 145)
        Me.ErgonomicsImage3.TabIndex = 14
        Me.ErgonomicsImage3.TabStop = False
        '
        'ErgonomicsImage2
        '
        Me.ErgonomicsImage2.BackgroundImage = My.Resources.Resources.Ergonomics2
        Me.ErgonomicsImage2.Location = New System.Drawing.Point(163, 153)
        Me.ErgonomicsImage2.Name = "ErgonomicsImage2"
        Me.ErgonomicsImage2.Size = New System.Drawing.Size(153, 145)
        Me.ErgonomicsImage2.TabIndex = 13
        Me.ErgonomicsImage2.TabStop = False
        '
        'ErgonomicsImage1
        '
        Me.ErgonomicsImage1.BackgroundImage = My.Resources.Resources.Ergonomics1
        Me.ErgonomicsImage1.Location = New System.Drawing.Point(4, 153)
        Me.ErgonomicsImage1.Name = "ErgonomicsImage1"
        Me.ErgonomicsImage1.Size = New System.Drawing.Size(153, 145)
        Me.ErgonomicsImage1.TabIndex = 12
        Me.ErgonomicsImage1.TabStop = False
        '
        'ImageCollectionForm4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.ErgonomicsImage5)
        Me.Controls.Add(Me.ErgonomicsImage4)
        Me.Controls.Add(Me.ErgonomicsImage3)
        Me.Controls.Add(Me.ErgonomicsImage2)
        Me.Controls.Add(Me.ErgonomicsImage1)
        Me.Controls.Add(Me.CloudMissed6)
        Me.Controls.Add(Me.CloudMissed5)
        Me.Controls.Add(Me.CloudMissed4)
        Me.Controls.Add(Me.CloudMissed3)
        Me.Controls.Add(Me.CloudMissed2)
        Me.Controls.Add(Me.CloudMissed1)
        Me.Controls.Add(Me.CloudMissed0)
        Me.Controls.Add(Me.TouchTypingBasicImage5)
        Me.Controls.Add(Me.TouchTypingBasicImage4)
        Me.Controls.Add(Me.TouchTypingBasicImage3)
        Me.Controls.Add(Me.TouchTypingBasicImage2)
        Me.Controls.Add(Me.TouchTypingBasicImage1)
        Me.Name = "ImageCollectionForm4"
        Me.Text = "ImageCollectionForm4"
        CType(Me.CloudMissed0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchTypingBasicImage5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchTypingBasicImage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchTypingBasicImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchTypingBasicImage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TouchTypingBasicImage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudMissed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudMissed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudMissed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudMissed4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudMissed5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudMissed6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgonomicsImage5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgonomicsImage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgonomicsImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgonomicsImage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErgonomicsImage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TouchTypingBasicImage1 As System.Windows.Forms.PictureBox
    Friend WithEvents TouchTypingBasicImage2 As System.Windows.Forms.PictureBox
    Friend WithEvents TouchTypingBasicImage3 As System.Windows.Forms.PictureBox
    Friend WithEvents TouchTypingBasicImage4 As System.Windows.Forms.PictureBox
    Friend WithEvents TouchTypingBasicImage5 As System.Windows.Forms.PictureBox
    Friend WithEvents CloudMissed0 As System.Windows.Forms.PictureBox
    Friend WithEvents CloudMissed1 As System.Windows.Forms.PictureBox
    Friend WithEvents CloudMissed2 As System.Windows.Forms.PictureBox
    Friend WithEvents CloudMissed3 As System.Windows.Forms.PictureBox
    Friend WithEvents CloudMissed4 As System.Windows.Forms.PictureBox
    Friend WithEvents CloudMissed5 As System.Windows.Forms.PictureBox
    Friend WithEvents CloudMissed6 As System.Windows.Forms.PictureBox
    Friend WithEvents ErgonomicsImage5 As System.Windows.Forms.PictureBox
    Friend WithEvents ErgonomicsImage4 As System.Windows.Forms.PictureBox
    Friend WithEvents ErgonomicsImage3 As System.Windows.Forms.PictureBox
    Friend WithEvents ErgonomicsImage2 As System.Windows.Forms.PictureBox
    Friend WithEvents ErgonomicsImage1 As System.Windows.Forms.PictureBox
End Class
