<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuForm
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
        Me.MenuButton2 = New System.Windows.Forms.Button
        Me.MenuButton3 = New System.Windows.Forms.Button
        Me.MenuButton4 = New System.Windows.Forms.Button
        Me.MenuButton5 = New System.Windows.Forms.Button
        Me.MenuButton6 = New System.Windows.Forms.Button
        Me.MenuButton7 = New System.Windows.Forms.Button
        Me.MenuButton8 = New System.Windows.Forms.Button
        Me.MenuButton1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MenuButton10 = New System.Windows.Forms.Button
        Me.MenuButton9 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BtnClose = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LessonLinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LessonLinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuButton2
        '
        Me.MenuButton2.AutoSize = True
        Me.MenuButton2.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton2.FlatAppearance.BorderSize = 0
        Me.MenuButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton2.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton2.Location = New System.Drawing.Point(14, 35)
        Me.MenuButton2.Name = "MenuButton2"
        Me.MenuButton2.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton2.TabIndex = 1
        Me.MenuButton2.Text = "Paragraph Drill"
        Me.MenuButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton2.UseVisualStyleBackColor = False
        '
        'MenuButton3
        '
        Me.MenuButton3.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton3.FlatAppearance.BorderSize = 0
        Me.MenuButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton3.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton3.Location = New System.Drawing.Point(14, 67)
        Me.MenuButton3.Name = "MenuButton3"
        Me.MenuButton3.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton3.TabIndex = 2
        Me.MenuButton3.Text = "Paragraph Drill"
        Me.MenuButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton3.UseVisualStyleBackColor = False
        '
        'MenuButton4
        '
        Me.MenuButton4.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton4.FlatAppearance.BorderSize = 0
        Me.MenuButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton4.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton4.Location = New System.Drawing.Point(14, 99)
        Me.MenuButton4.Name = "MenuButton4"
        Me.MenuButton4.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton4.TabIndex = 3
        Me.MenuButton4.Text = "Paragraph Drill"
        Me.MenuButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton4.UseVisualStyleBackColor = False
        '
        'MenuButton5
        '
        Me.MenuButton5.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton5.FlatAppearance.BorderSize = 0
        Me.MenuButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton5.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton5.Location = New System.Drawing.Point(14, 131)
        Me.MenuButton5.Name = "MenuButton5"
        Me.MenuButton5.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton5.TabIndex = 4
        Me.MenuButton5.Text = "Paragraph Drill"
        Me.MenuButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton5.UseVisualStyleBackColor = False
        '
        'MenuButton6
        '
        Me.MenuButton6.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton6.FlatAppearance.BorderSize = 0
        Me.MenuButton6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton6.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton6.Location = New System.Drawing.Point(14, 163)
        Me.MenuButton6.Name = "MenuButton6"
        Me.MenuButton6.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton6.TabIndex = 5
        Me.MenuButton6.Text = "Paragraph Drill"
        Me.MenuButton6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton6.UseVisualStyleBackColor = False
        '
        'MenuButton7
        '
        Me.MenuButton7.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton7.FlatAppearance.BorderSize = 0
        Me.MenuButton7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton7.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton7.Location = New System.Drawing.Point(14, 195)
        Me.MenuButton7.Name = "MenuButton7"
        Me.MenuButton7.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton7.TabIndex = 6
        Me.MenuButton7.Text = "Paragraph Drill"
        Me.MenuButton7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton7.UseVisualStyleBackColor = False
        '
        'MenuButton8
        '
        Me.MenuButton8.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton8.FlatAppearance.BorderSize = 0
        Me.MenuButton8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton8.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton8.Location = New System.Drawing.Point(14, 227)
        Me.MenuButton8.Name = "MenuButton8"
        Me.MenuButton8.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton8.TabIndex = 7
        Me.MenuButton8.Text = "Paragraph Drill"
        Me.MenuButton8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton8.UseVisualStyleBackColor = False
        '
        'MenuButton1
        '
        Me.MenuButton1.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton1.FlatAppearance.BorderSize = 0
        Me.MenuButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton1.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton1.Location = New System.Drawing.Point(14, 3)
        Me.MenuButton1.Name = "MenuButton1"
        Me.MenuButton1.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton1.TabIndex = 0
        Me.MenuButton1.Text = "Paragraph Drill"
        Me.MenuButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.MenuButton4)
        Me.Panel1.Controls.Add(Me.MenuButton10)
        Me.Panel1.Controls.Add(Me.MenuButton9)
        Me.Panel1.Controls.Add(Me.MenuButton8)
        Me.Panel1.Controls.Add(Me.MenuButton1)
        Me.Panel1.Controls.Add(Me.MenuButton7)
        Me.Panel1.Controls.Add(Me.MenuButton2)
        Me.Panel1.Controls.Add(Me.MenuButton6)
        Me.Panel1.Controls.Add(Me.MenuButton3)
        Me.Panel1.Controls.Add(Me.MenuButton5)
        Me.Panel1.Location = New System.Drawing.Point(245, 192)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(415, 335)
        Me.Panel1.TabIndex = 0
        '
        'MenuButton10
        '
        Me.MenuButton10.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton10.FlatAppearance.BorderSize = 0
        Me.MenuButton10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton10.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton10.Location = New System.Drawing.Point(14, 291)
        Me.MenuButton10.Name = "MenuButton10"
        Me.MenuButton10.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton10.TabIndex = 9
        Me.MenuButton10.Text = "Paragraph Drill"
        Me.MenuButton10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton10.UseVisualStyleBackColor = False
        '
        'MenuButton9
        '
        Me.MenuButton9.BackColor = System.Drawing.Color.Transparent
        Me.MenuButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuButton9.FlatAppearance.BorderSize = 0
        Me.MenuButton9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MenuButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuButton9.ForeColor = System.Drawing.Color.DarkBlue
        Me.MenuButton9.Location = New System.Drawing.Point(14, 259)
        Me.MenuButton9.Name = "MenuButton9"
        Me.MenuButton9.Size = New System.Drawing.Size(360, 32)
        Me.MenuButton9.TabIndex = 8
        Me.MenuButton9.Text = "Paragraph Drill"
        Me.MenuButton9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MenuButton9.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.WelneZo
        Me.PictureBox1.Location = New System.Drawing.Point(1011, 445)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(171, 61)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'BtnClose
        '
        Me.BtnClose.BackgroundImage = My.Resources.Resources.CloseButton
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(1183, 12)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 25)
        Me.BtnClose.TabIndex = 13
        Me.BtnClose.TabStop = False
        Me.BtnClose.UseVisualStyleBackColor = True
        Me.BtnClose.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.InstituteLabelOnMenuForm1
        Me.PictureBox2.Location = New System.Drawing.Point(188, 685)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(576, 73)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'LessonLinkLabel1
        '
        Me.LessonLinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel1.AutoSize = True
        Me.LessonLinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel1.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel1.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel1.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel1.Location = New System.Drawing.Point(52, 131)
        Me.LessonLinkLabel1.Name = "LessonLinkLabel1"
        Me.LessonLinkLabel1.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel1.TabIndex = 1
        Me.LessonLinkLabel1.TabStop = True
        Me.LessonLinkLabel1.Text = "1"
        '
        'LessonLinkLabel2
        '
        Me.LessonLinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel2.AutoSize = True
        Me.LessonLinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel2.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel2.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel2.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel2.Location = New System.Drawing.Point(77, 131)
        Me.LessonLinkLabel2.Name = "LessonLinkLabel2"
        Me.LessonLinkLabel2.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel2.TabIndex = 2
        Me.LessonLinkLabel2.TabStop = True
        Me.LessonLinkLabel2.Text = "2"
        '
        'LessonLinkLabel4
        '
        Me.LessonLinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel4.AutoSize = True
        Me.LessonLinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel4.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel4.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel4.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel4.Location = New System.Drawing.Point(127, 131)
        Me.LessonLinkLabel4.Name = "LessonLinkLabel4"
        Me.LessonLinkLabel4.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel4.TabIndex = 4
        Me.LessonLinkLabel4.TabStop = True
        Me.LessonLinkLabel4.Text = "4"
        '
        'LessonLinkLabel3
        '
        Me.LessonLinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel3.AutoSize = True
        Me.LessonLinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel3.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel3.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel3.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel3.Location = New System.Drawing.Point(102, 131)
        Me.LessonLinkLabel3.Name = "LessonLinkLabel3"
        Me.LessonLinkLabel3.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel3.TabIndex = 3
        Me.LessonLinkLabel3.TabStop = True
        Me.LessonLinkLabel3.Text = "3"
        '
        'LessonLinkLabel6
        '
        Me.LessonLinkLabel6.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel6.AutoSize = True
        Me.LessonLinkLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel6.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel6.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel6.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel6.Location = New System.Drawing.Point(177, 131)
        Me.LessonLinkLabel6.Name = "LessonLinkLabel6"
        Me.LessonLinkLabel6.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel6.TabIndex = 6
        Me.LessonLinkLabel6.TabStop = True
        Me.LessonLinkLabel6.Text = "6"
        '
        'LessonLinkLabel5
        '
        Me.LessonLinkLabel5.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel5.AutoSize = True
        Me.LessonLinkLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel5.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel5.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel5.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel5.Location = New System.Drawing.Point(152, 131)
        Me.LessonLinkLabel5.Name = "LessonLinkLabel5"
        Me.LessonLinkLabel5.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel5.TabIndex = 5
        Me.LessonLinkLabel5.TabStop = True
        Me.LessonLinkLabel5.Text = "5"
        '
        'LessonLinkLabel7
        '
        Me.LessonLinkLabel7.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel7.AutoSize = True
        Me.LessonLinkLabel7.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel7.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel7.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel7.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel7.Location = New System.Drawing.Point(202, 131)
        Me.LessonLinkLabel7.Name = "LessonLinkLabel7"
        Me.LessonLinkLabel7.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel7.TabIndex = 7
        Me.LessonLinkLabel7.TabStop = True
        Me.LessonLinkLabel7.Text = "7"
        '
        'LessonLinkLabel10
        '
        Me.LessonLinkLabel10.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel10.AutoSize = True
        Me.LessonLinkLabel10.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel10.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel10.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel10.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel10.Location = New System.Drawing.Point(277, 131)
        Me.LessonLinkLabel10.Name = "LessonLinkLabel10"
        Me.LessonLinkLabel10.Size = New System.Drawing.Size(29, 20)
        Me.LessonLinkLabel10.TabIndex = 10
        Me.LessonLinkLabel10.TabStop = True
        Me.LessonLinkLabel10.Text = "10"
        '
        'LessonLinkLabel8
        '
        Me.LessonLinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel8.AutoSize = True
        Me.LessonLinkLabel8.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel8.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel8.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel8.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel8.Location = New System.Drawing.Point(227, 131)
        Me.LessonLinkLabel8.Name = "LessonLinkLabel8"
        Me.LessonLinkLabel8.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel8.TabIndex = 8
        Me.LessonLinkLabel8.TabStop = True
        Me.LessonLinkLabel8.Text = "8"
        '
        'LessonLinkLabel9
        '
        Me.LessonLinkLabel9.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel9.AutoSize = True
        Me.LessonLinkLabel9.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel9.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel9.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel9.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel9.Location = New System.Drawing.Point(252, 131)
        Me.LessonLinkLabel9.Name = "LessonLinkLabel9"
        Me.LessonLinkLabel9.Size = New System.Drawing.Size(19, 20)
        Me.LessonLinkLabel9.TabIndex = 9
        Me.LessonLinkLabel9.TabStop = True
        Me.LessonLinkLabel9.Text = "9"
        '
        'LessonLinkLabel12
        '
        Me.LessonLinkLabel12.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel12.AutoSize = True
        Me.LessonLinkLabel12.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel12.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel12.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel12.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel12.Location = New System.Drawing.Point(347, 131)
        Me.LessonLinkLabel12.Name = "LessonLinkLabel12"
        Me.LessonLinkLabel12.Size = New System.Drawing.Size(29, 20)
        Me.LessonLinkLabel12.TabIndex = 15
        Me.LessonLinkLabel12.TabStop = True
        Me.LessonLinkLabel12.Text = "12"
        '
        'LessonLinkLabel11
        '
        Me.LessonLinkLabel11.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LessonLinkLabel11.AutoSize = True
        Me.LessonLinkLabel11.BackColor = System.Drawing.Color.Transparent
        Me.LessonLinkLabel11.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LessonLinkLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LessonLinkLabel11.ForeColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LessonLinkLabel11.LinkColor = System.Drawing.Color.Blue
        Me.LessonLinkLabel11.Location = New System.Drawing.Point(311, 131)
        Me.LessonLinkLabel11.Name = "LessonLinkLabel11"
        Me.LessonLinkLabel11.Size = New System.Drawing.Size(29, 20)
        Me.LessonLinkLabel11.TabIndex = 14
        Me.LessonLinkLabel11.TabStop = True
        Me.LessonLinkLabel11.Text = "11"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.Location = New System.Drawing.Point(453, 131)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "15"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel2.Location = New System.Drawing.Point(417, 131)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel2.TabIndex = 17
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "14"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel3.Location = New System.Drawing.Point(383, 131)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel3.TabIndex = 16
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "13"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel4.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel4.Location = New System.Drawing.Point(554, 131)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel4.TabIndex = 21
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "18"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel5.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel5.Location = New System.Drawing.Point(518, 131)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel5.TabIndex = 20
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "17"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel6.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel6.Location = New System.Drawing.Point(484, 131)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel6.TabIndex = 19
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "16"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel8.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel8.Location = New System.Drawing.Point(622, 131)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel8.TabIndex = 23
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "20"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel9.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.ForeColor = System.Drawing.Color.Blue
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Blue
        Me.LinkLabel9.Location = New System.Drawing.Point(588, 131)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(29, 20)
        Me.LinkLabel9.TabIndex = 22
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "19"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(53, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(865, 2)
        Me.Label1.TabIndex = 279
        '
        'MenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BasicRowBG1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1270, 770)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LessonLinkLabel12)
        Me.Controls.Add(Me.LessonLinkLabel11)
        Me.Controls.Add(Me.LessonLinkLabel10)
        Me.Controls.Add(Me.LessonLinkLabel8)
        Me.Controls.Add(Me.LessonLinkLabel9)
        Me.Controls.Add(Me.LessonLinkLabel7)
        Me.Controls.Add(Me.LessonLinkLabel5)
        Me.Controls.Add(Me.LessonLinkLabel6)
        Me.Controls.Add(Me.LessonLinkLabel3)
        Me.Controls.Add(Me.LessonLinkLabel4)
        Me.Controls.Add(Me.LessonLinkLabel2)
        Me.Controls.Add(Me.LessonLinkLabel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MenuForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JalvoNor"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuButton2 As System.Windows.Forms.Button
    Friend WithEvents MenuButton3 As System.Windows.Forms.Button
    Friend WithEvents MenuButton4 As System.Windows.Forms.Button
    Friend WithEvents MenuButton5 As System.Windows.Forms.Button
    Friend WithEvents MenuButton6 As System.Windows.Forms.Button
    Friend WithEvents MenuButton7 As System.Windows.Forms.Button
    Friend WithEvents MenuButton8 As System.Windows.Forms.Button
    Friend WithEvents MenuButton1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuButton10 As System.Windows.Forms.Button
    Friend WithEvents MenuButton9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LessonLinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LessonLinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
