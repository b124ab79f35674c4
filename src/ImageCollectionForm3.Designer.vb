<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageCollectionForm3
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
        Me.picMissed6 = New System.Windows.Forms.PictureBox()
        Me.picMissed5 = New System.Windows.Forms.PictureBox()
        Me.picMissed4 = New System.Windows.Forms.PictureBox()
        Me.picMissed3 = New System.Windows.Forms.PictureBox()
        Me.picMissed2 = New System.Windows.Forms.PictureBox()
        Me.picMissed1 = New System.Windows.Forms.PictureBox()
        Me.picMissed0 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph100 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph90 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph80 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph70 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph60 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph50 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph40 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph30 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph20 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph10 = New System.Windows.Forms.PictureBox()
        Me.ProgressGraph00 = New System.Windows.Forms.PictureBox()
        Me.BtnMenuBG1 = New System.Windows.Forms.Button()
        Me.BtnMenuLockedBG1 = New System.Windows.Forms.Button()
        CType(Me.picMissed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMissed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMissed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMissed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMissed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMissed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMissed0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph00, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picMissed6
        '
        Me.picMissed6.Image = Global.JalvoNor.My.Resources.Resources.Missed6
        Me.picMissed6.Location = New System.Drawing.Point(14, 489)
        Me.picMissed6.Name = "picMissed6"
        Me.picMissed6.Size = New System.Drawing.Size(206, 30)
        Me.picMissed6.TabIndex = 149
        Me.picMissed6.TabStop = False
        '
        'picMissed5
        '
        Me.picMissed5.Image = Global.JalvoNor.My.Resources.Resources.Missed5
        Me.picMissed5.Location = New System.Drawing.Point(438, 453)
        Me.picMissed5.Name = "picMissed5"
        Me.picMissed5.Size = New System.Drawing.Size(206, 30)
        Me.picMissed5.TabIndex = 149
        Me.picMissed5.TabStop = False
        '
        'picMissed4
        '
        Me.picMissed4.Image = Global.JalvoNor.My.Resources.Resources.Missed4
        Me.picMissed4.Location = New System.Drawing.Point(226, 453)
        Me.picMissed4.Name = "picMissed4"
        Me.picMissed4.Size = New System.Drawing.Size(206, 30)
        Me.picMissed4.TabIndex = 148
        Me.picMissed4.TabStop = False
        '
        'picMissed3
        '
        Me.picMissed3.Image = Global.JalvoNor.My.Resources.Resources.Missed3
        Me.picMissed3.Location = New System.Drawing.Point(14, 453)
        Me.picMissed3.Name = "picMissed3"
        Me.picMissed3.Size = New System.Drawing.Size(206, 30)
        Me.picMissed3.TabIndex = 147
        Me.picMissed3.TabStop = False
        '
        'picMissed2
        '
        Me.picMissed2.Image = Global.JalvoNor.My.Resources.Resources.Missed2
        Me.picMissed2.Location = New System.Drawing.Point(438, 417)
        Me.picMissed2.Name = "picMissed2"
        Me.picMissed2.Size = New System.Drawing.Size(206, 30)
        Me.picMissed2.TabIndex = 146
        Me.picMissed2.TabStop = False
        '
        'picMissed1
        '
        Me.picMissed1.Image = Global.JalvoNor.My.Resources.Resources.Missed1
        Me.picMissed1.Location = New System.Drawing.Point(226, 417)
        Me.picMissed1.Name = "picMissed1"
        Me.picMissed1.Size = New System.Drawing.Size(206, 30)
        Me.picMissed1.TabIndex = 145
        Me.picMissed1.TabStop = False
        '
        'picMissed0
        '
        Me.picMissed0.Image = Global.JalvoNor.My.Resources.Resources.Missed0
        Me.picMissed0.Location = New System.Drawing.Point(14, 417)
        Me.picMissed0.Name = "picMissed0"
        Me.picMissed0.Size = New System.Drawing.Size(206, 30)
        Me.picMissed0.TabIndex = 144
        Me.picMissed0.TabStop = False
        '
        'ProgressGraph100
        '
        Me.ProgressGraph100.Image = Global.JalvoNor.My.Resources.Resources._00100
        Me.ProgressGraph100.Location = New System.Drawing.Point(360, 299)
        Me.ProgressGraph100.Name = "ProgressGraph100"
        Me.ProgressGraph100.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph100.TabIndex = 143
        Me.ProgressGraph100.TabStop = False
        '
        'ProgressGraph90
        '
        Me.ProgressGraph90.Image = Global.JalvoNor.My.Resources.Resources._0090
        Me.ProgressGraph90.Location = New System.Drawing.Point(187, 299)
        Me.ProgressGraph90.Name = "ProgressGraph90"
        Me.ProgressGraph90.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph90.TabIndex = 142
        Me.ProgressGraph90.TabStop = False
        '
        'ProgressGraph80
        '
        Me.ProgressGraph80.Image = Global.JalvoNor.My.Resources.Resources._0080
        Me.ProgressGraph80.Location = New System.Drawing.Point(14, 299)
        Me.ProgressGraph80.Name = "ProgressGraph80"
        Me.ProgressGraph80.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph80.TabIndex = 141
        Me.ProgressGraph80.TabStop = False
        '
        'ProgressGraph70
        '
        Me.ProgressGraph70.Image = Global.JalvoNor.My.Resources.Resources._0070
        Me.ProgressGraph70.Location = New System.Drawing.Point(533, 181)
        Me.ProgressGraph70.Name = "ProgressGraph70"
        Me.ProgressGraph70.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph70.TabIndex = 140
        Me.ProgressGraph70.TabStop = False
        '
        'ProgressGraph60
        '
        Me.ProgressGraph60.Image = Global.JalvoNor.My.Resources.Resources._0060
        Me.ProgressGraph60.Location = New System.Drawing.Point(360, 181)
        Me.ProgressGraph60.Name = "ProgressGraph60"
        Me.ProgressGraph60.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph60.TabIndex = 139
        Me.ProgressGraph60.TabStop = False
        '
        'ProgressGraph50
        '
        Me.ProgressGraph50.Image = Global.JalvoNor.My.Resources.Resources._0050
        Me.ProgressGraph50.Location = New System.Drawing.Point(187, 181)
        Me.ProgressGraph50.Name = "ProgressGraph50"
        Me.ProgressGraph50.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph50.TabIndex = 138
        Me.ProgressGraph50.TabStop = False
        '
        'ProgressGraph40
        '
        Me.ProgressGraph40.Image = Global.JalvoNor.My.Resources.Resources._0040
        Me.ProgressGraph40.Location = New System.Drawing.Point(14, 181)
        Me.ProgressGraph40.Name = "ProgressGraph40"
        Me.ProgressGraph40.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph40.TabIndex = 137
        Me.ProgressGraph40.TabStop = False
        '
        'ProgressGraph30
        '
        Me.ProgressGraph30.Image = Global.JalvoNor.My.Resources.Resources._0030
        Me.ProgressGraph30.Location = New System.Drawing.Point(533, 63)
        Me.ProgressGraph30.Name = "ProgressGraph30"
        Me.ProgressGraph30.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph30.TabIndex = 136
        Me.ProgressGraph30.TabStop = False
        '
        'ProgressGraph20
        '
        Me.ProgressGraph20.Image = Global.JalvoNor.My.Resources.Resources._0020
        Me.ProgressGraph20.Location = New System.Drawing.Point(360, 63)
        Me.ProgressGraph20.Name = "ProgressGraph20"
        Me.ProgressGraph20.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph20.TabIndex = 135
        Me.ProgressGraph20.TabStop = False
        '
        'ProgressGraph10
        '
        Me.ProgressGraph10.Image = Global.JalvoNor.My.Resources.Resources._0010
        Me.ProgressGraph10.Location = New System.Drawing.Point(187, 63)
        Me.ProgressGraph10.Name = "ProgressGraph10"
        Me.ProgressGraph10.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph10.TabIndex = 134
        Me.ProgressGraph10.TabStop = False
        '
        'ProgressGraph00
        '
        Me.ProgressGraph00.Image = Global.JalvoNor.My.Resources.Resources._00
        Me.ProgressGraph00.Location = New System.Drawing.Point(14, 63)
        Me.ProgressGraph00.Name = "ProgressGraph00"
        Me.ProgressGraph00.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph00.TabIndex = 133
        Me.ProgressGraph00.TabStop = False
        '
        'BtnMenuBG1
        '
        Me.BtnMenuBG1.AutoSize = True
        Me.BtnMenuBG1.BackgroundImage = Global.JalvoNor.My.Resources.Resources.menuOptinBg1
        Me.BtnMenuBG1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMenuBG1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMenuBG1.Location = New System.Drawing.Point(14, 8)
        Me.BtnMenuBG1.Name = "BtnMenuBG1"
        Me.BtnMenuBG1.Size = New System.Drawing.Size(360, 37)
        Me.BtnMenuBG1.TabIndex = 34
        Me.BtnMenuBG1.UseVisualStyleBackColor = True
        '
        'BtnMenuLockedBG1
        '
        Me.BtnMenuLockedBG1.AutoSize = True
        Me.BtnMenuLockedBG1.BackgroundImage = Global.JalvoNor.My.Resources.Resources.menuOptinLockedBG1
        Me.BtnMenuLockedBG1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMenuLockedBG1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMenuLockedBG1.Location = New System.Drawing.Point(380, 8)
        Me.BtnMenuLockedBG1.Name = "BtnMenuLockedBG1"
        Me.BtnMenuLockedBG1.Size = New System.Drawing.Size(360, 37)
        Me.BtnMenuLockedBG1.TabIndex = 150
        Me.BtnMenuLockedBG1.UseVisualStyleBackColor = True
        '
        'ImageCollectionForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.BtnMenuLockedBG1)
        Me.Controls.Add(Me.picMissed6)
        Me.Controls.Add(Me.picMissed5)
        Me.Controls.Add(Me.picMissed4)
        Me.Controls.Add(Me.picMissed3)
        Me.Controls.Add(Me.picMissed2)
        Me.Controls.Add(Me.picMissed1)
        Me.Controls.Add(Me.picMissed0)
        Me.Controls.Add(Me.ProgressGraph100)
        Me.Controls.Add(Me.ProgressGraph90)
        Me.Controls.Add(Me.ProgressGraph80)
        Me.Controls.Add(Me.ProgressGraph70)
        Me.Controls.Add(Me.ProgressGraph60)
        Me.Controls.Add(Me.ProgressGraph50)
        Me.Controls.Add(Me.ProgressGraph40)
        Me.Controls.Add(Me.ProgressGraph30)
        Me.Controls.Add(Me.ProgressGraph20)
        Me.Controls.Add(Me.ProgressGraph10)
        Me.Controls.Add(Me.ProgressGraph00)
        Me.Controls.Add(Me.BtnMenuBG1)
        Me.Name = "ImageCollectionForm3"
        Me.Text = "ImageCollectionForm"
        CType(Me.picMissed6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMissed5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMissed4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMissed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMissed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMissed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMissed0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph00, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnMenuBG1 As System.Windows.Forms.Button
    Friend WithEvents ProgressGraph00 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph10 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph20 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph30 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph70 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph60 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph50 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph40 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph80 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph90 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressGraph100 As System.Windows.Forms.PictureBox
    Friend WithEvents picMissed0 As System.Windows.Forms.PictureBox
    Friend WithEvents picMissed1 As System.Windows.Forms.PictureBox
    Friend WithEvents picMissed2 As System.Windows.Forms.PictureBox
    Friend WithEvents picMissed3 As System.Windows.Forms.PictureBox
    Friend WithEvents picMissed4 As System.Windows.Forms.PictureBox
    Friend WithEvents picMissed5 As System.Windows.Forms.PictureBox
    Friend WithEvents picMissed6 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnMenuLockedBG1 As System.Windows.Forms.Button
End Class
