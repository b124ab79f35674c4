<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextDrillForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TextDrillForm))
        Me.InstitueLogo = New System.Windows.Forms.PictureBox()
        Me.BtnNext = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.WelneZoLogo = New System.Windows.Forms.PictureBox()
        Me.LblTimeUsed = New System.Windows.Forms.Label()
        Me.ProgressGraph = New System.Windows.Forms.PictureBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.RTBoxExerciseType = New AxRichTextLib.AxRichTextBox()
        Me.RTBoxExerciseText = New AxRichTextLib.AxRichTextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTBoxExerciseType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTBoxExerciseText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InstitueLogo
        '
        Me.InstitueLogo.Image = Global.JalvoNor.My.Resources.Resources.InstituteLogo
        Me.InstitueLogo.Location = New System.Drawing.Point(1097, 39)
        Me.InstitueLogo.Name = "InstitueLogo"
        Me.InstitueLogo.Size = New System.Drawing.Size(171, 61)
        Me.InstitueLogo.TabIndex = 277
        Me.InstitueLogo.TabStop = False
        Me.InstitueLogo.Visible = False
        '
        'BtnNext
        '
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.Location = New System.Drawing.Point(979, 522)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(268, 50)
        Me.BtnNext.TabIndex = 275
        Me.BtnNext.Text = "Next"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(979, 578)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(268, 46)
        Me.BtnCancel.TabIndex = 276
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'WelneZoLogo
        '
        Me.WelneZoLogo.Image = Global.JalvoNor.My.Resources.Resources.WelneZo
        Me.WelneZoLogo.Location = New System.Drawing.Point(1032, 432)
        Me.WelneZoLogo.Name = "WelneZoLogo"
        Me.WelneZoLogo.Size = New System.Drawing.Size(171, 61)
        Me.WelneZoLogo.TabIndex = 274
        Me.WelneZoLogo.TabStop = False
        '
        'LblTimeUsed
        '
        Me.LblTimeUsed.AutoSize = True
        Me.LblTimeUsed.BackColor = System.Drawing.Color.Transparent
        Me.LblTimeUsed.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeUsed.ForeColor = System.Drawing.Color.Navy
        Me.LblTimeUsed.Location = New System.Drawing.Point(1055, 166)
        Me.LblTimeUsed.Name = "LblTimeUsed"
        Me.LblTimeUsed.Size = New System.Drawing.Size(84, 23)
        Me.LblTimeUsed.TabIndex = 273
        Me.LblTimeUsed.Text = "00:00:00"
        '
        'ProgressGraph
        '
        Me.ProgressGraph.Image = Global.JalvoNor.My.Resources.Resources._00
        Me.ProgressGraph.Location = New System.Drawing.Point(1101, 290)
        Me.ProgressGraph.Name = "ProgressGraph"
        Me.ProgressGraph.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph.TabIndex = 272
        Me.ProgressGraph.TabStop = False
        Me.ProgressGraph.Visible = False
        '
        'BtnClose
        '
        Me.BtnClose.BackgroundImage = Global.JalvoNor.My.Resources.Resources.Close
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(1237, 12)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(21, 21)
        Me.BtnClose.TabIndex = 271
        Me.BtnClose.UseVisualStyleBackColor = True
        Me.BtnClose.Visible = False
        '
        'RTBoxExerciseType
        '
        Me.RTBoxExerciseType.Location = New System.Drawing.Point(52, 420)
        Me.RTBoxExerciseType.Name = "RTBoxExerciseType"
        Me.RTBoxExerciseType.OcxState = CType(resources.GetObject("RTBoxExerciseType.OcxState"), System.Windows.Forms.AxHost.State)
        Me.RTBoxExerciseType.Size = New System.Drawing.Size(868, 338)
        Me.RTBoxExerciseType.TabIndex = 270
        '
        'RTBoxExerciseText
        '
        Me.RTBoxExerciseText.Location = New System.Drawing.Point(52, 122)
        Me.RTBoxExerciseText.Name = "RTBoxExerciseText"
        Me.RTBoxExerciseText.OcxState = CType(resources.GetObject("RTBoxExerciseText.OcxState"), System.Windows.Forms.AxHost.State)
        Me.RTBoxExerciseText.Size = New System.Drawing.Size(864, 277)
        Me.RTBoxExerciseText.TabIndex = 269
        Me.RTBoxExerciseText.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(60, 410)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(845, 2)
        Me.Label1.TabIndex = 278
        '
        'TextDrillForm
        '
        Me.AcceptButton = Me.BtnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.JalvoNor.My.Resources.Resources.BasicRowBG1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(1270, 770)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.InstitueLogo)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.WelneZoLogo)
        Me.Controls.Add(Me.LblTimeUsed)
        Me.Controls.Add(Me.ProgressGraph)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.RTBoxExerciseType)
        Me.Controls.Add(Me.RTBoxExerciseText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TextDrillForm"
        Me.Text = "TextDrillForm"
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTBoxExerciseType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTBoxExerciseText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InstitueLogo As System.Windows.Forms.PictureBox
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents WelneZoLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LblTimeUsed As System.Windows.Forms.Label
    Friend WithEvents ProgressGraph As System.Windows.Forms.PictureBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents RTBoxExerciseType As AxRichTextLib.AxRichTextBox
    Friend WithEvents RTBoxExerciseText As AxRichTextLib.AxRichTextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
