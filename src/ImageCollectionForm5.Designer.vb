<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageCollectionForm5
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
        Me.L0FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L10FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L9FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L8FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L7FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L6FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L5FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L4FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L3FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L2FingerIndigator = New System.Windows.Forms.PictureBox()
        Me.L1FingerIndigator = New System.Windows.Forms.PictureBox()
        CType(Me.L0FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L10FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L9FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L8FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L7FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L6FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L5FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L4FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L3FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L2FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L1FingerIndigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L0FingerIndigator
        '
        Me.L0FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L0FingerIndigator
        Me.L0FingerIndigator.Location = New System.Drawing.Point(212, 102)
        Me.L0FingerIndigator.Name = "L0FingerIndigator"
        Me.L0FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L0FingerIndigator.TabIndex = 147
        Me.L0FingerIndigator.TabStop = False
        '
        'L10FingerIndigator
        '
        Me.L10FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L10FingerIndigator
        Me.L10FingerIndigator.Location = New System.Drawing.Point(415, 443)
        Me.L10FingerIndigator.Name = "L10FingerIndigator"
        Me.L10FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L10FingerIndigator.TabIndex = 146
        Me.L10FingerIndigator.TabStop = False
        '
        'L9FingerIndigator
        '
        Me.L9FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L9FingerIndigator
        Me.L9FingerIndigator.Location = New System.Drawing.Point(415, 340)
        Me.L9FingerIndigator.Name = "L9FingerIndigator"
        Me.L9FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L9FingerIndigator.TabIndex = 145
        Me.L9FingerIndigator.TabStop = False
        '
        'L8FingerIndigator
        '
        Me.L8FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L8FingerIndigator
        Me.L8FingerIndigator.Location = New System.Drawing.Point(415, 233)
        Me.L8FingerIndigator.Name = "L8FingerIndigator"
        Me.L8FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L8FingerIndigator.TabIndex = 144
        Me.L8FingerIndigator.TabStop = False
        '
        'L7FingerIndigator
        '
        Me.L7FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L7FingerIndigator
        Me.L7FingerIndigator.Location = New System.Drawing.Point(415, 123)
        Me.L7FingerIndigator.Name = "L7FingerIndigator"
        Me.L7FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L7FingerIndigator.TabIndex = 143
        Me.L7FingerIndigator.TabStop = False
        '
        'L6FingerIndigator
        '
        Me.L6FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L6FingerIndigator
        Me.L6FingerIndigator.Location = New System.Drawing.Point(415, 3)
        Me.L6FingerIndigator.Name = "L6FingerIndigator"
        Me.L6FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L6FingerIndigator.TabIndex = 142
        Me.L6FingerIndigator.TabStop = False
        '
        'L5FingerIndigator
        '
        Me.L5FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L5FingerIndigator
        Me.L5FingerIndigator.Location = New System.Drawing.Point(2, 443)
        Me.L5FingerIndigator.Name = "L5FingerIndigator"
        Me.L5FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L5FingerIndigator.TabIndex = 141
        Me.L5FingerIndigator.TabStop = False
        '
        'L4FingerIndigator
        '
        Me.L4FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L4FingerIndigator
        Me.L4FingerIndigator.Location = New System.Drawing.Point(2, 340)
        Me.L4FingerIndigator.Name = "L4FingerIndigator"
        Me.L4FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L4FingerIndigator.TabIndex = 140
        Me.L4FingerIndigator.TabStop = False
        '
        'L3FingerIndigator
        '
        Me.L3FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L3FingerIndigator
        Me.L3FingerIndigator.Location = New System.Drawing.Point(2, 233)
        Me.L3FingerIndigator.Name = "L3FingerIndigator"
        Me.L3FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L3FingerIndigator.TabIndex = 139
        Me.L3FingerIndigator.TabStop = False
        '
        'L2FingerIndigator
        '
        Me.L2FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L2FingerIndigator
        Me.L2FingerIndigator.Location = New System.Drawing.Point(2, 123)
        Me.L2FingerIndigator.Name = "L2FingerIndigator"
        Me.L2FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L2FingerIndigator.TabIndex = 138
        Me.L2FingerIndigator.TabStop = False
        '
        'L1FingerIndigator
        '
        Me.L1FingerIndigator.Image = Global.JalvoNor.My.Resources.Resources.L1FingerIndigator
        Me.L1FingerIndigator.Location = New System.Drawing.Point(2, 3)
        Me.L1FingerIndigator.Name = "L1FingerIndigator"
        Me.L1FingerIndigator.Size = New System.Drawing.Size(377, 163)
        Me.L1FingerIndigator.TabIndex = 137
        Me.L1FingerIndigator.TabStop = False
        '
        'ImageCollectionForm5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.L0FingerIndigator)
        Me.Controls.Add(Me.L10FingerIndigator)
        Me.Controls.Add(Me.L9FingerIndigator)
        Me.Controls.Add(Me.L8FingerIndigator)
        Me.Controls.Add(Me.L7FingerIndigator)
        Me.Controls.Add(Me.L6FingerIndigator)
        Me.Controls.Add(Me.L5FingerIndigator)
        Me.Controls.Add(Me.L4FingerIndigator)
        Me.Controls.Add(Me.L3FingerIndigator)
        Me.Controls.Add(Me.L2FingerIndigator)
        Me.Controls.Add(Me.L1FingerIndigator)
        Me.Name = "ImageCollectionForm5"
        Me.Text = "ImageCollectionForm5"
        CType(Me.L0FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L10FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L9FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L8FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L7FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L6FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L5FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L4FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L3FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L2FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L1FingerIndigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L1FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L2FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L3FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L4FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L5FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L10FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L9FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L8FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L7FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L6FingerIndigator As System.Windows.Forms.PictureBox
    Friend WithEvents L0FingerIndigator As System.Windows.Forms.PictureBox
End Class
