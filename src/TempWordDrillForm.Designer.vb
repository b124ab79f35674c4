<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TempWordDrillForm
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
        Me.RTBoxExerciseType = New System.Windows.Forms.RichTextBox()
        Me.RTBoxExerciseText = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RTBoxExerciseType
        '
        Me.RTBoxExerciseType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBoxExerciseType.Location = New System.Drawing.Point(40, 190)
        Me.RTBoxExerciseType.Name = "RTBoxExerciseType"
        Me.RTBoxExerciseType.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RTBoxExerciseType.Size = New System.Drawing.Size(510, 137)
        Me.RTBoxExerciseType.TabIndex = 6
        Me.RTBoxExerciseType.Text = "Type Your Text Here."
        '
        'RTBoxExerciseText
        '
        Me.RTBoxExerciseText.BackColor = System.Drawing.Color.White
        Me.RTBoxExerciseText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBoxExerciseText.Location = New System.Drawing.Point(40, 31)
        Me.RTBoxExerciseText.Name = "RTBoxExerciseText"
        Me.RTBoxExerciseText.ReadOnly = True
        Me.RTBoxExerciseText.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RTBoxExerciseText.Size = New System.Drawing.Size(510, 124)
        Me.RTBoxExerciseText.TabIndex = 7
        Me.RTBoxExerciseText.TabStop = False
        Me.RTBoxExerciseText.Text = "Your Exercise Text Here."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.WelneZo
        Me.PictureBox1.Location = New System.Drawing.Point(604, 453)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(172, 61)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'TempWordDrillForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.paragraphDrillBg1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(806, 580)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RTBoxExerciseText)
        Me.Controls.Add(Me.RTBoxExerciseType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "TempWordDrillForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalvoNor"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RTBoxExerciseType As System.Windows.Forms.RichTextBox
    Friend WithEvents RTBoxExerciseText As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
