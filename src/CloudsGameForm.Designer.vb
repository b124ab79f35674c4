<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CloudsGameForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CloudsGameForm))
        Me.BtnClose = New System.Windows.Forms.Button
        Me.BtnNext = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.imgcloud1 = New System.Windows.Forms.PictureBox
        Me.imgcloud2 = New System.Windows.Forms.PictureBox
        Me.imgcloud3 = New System.Windows.Forms.PictureBox
        Me.imgcloud4 = New System.Windows.Forms.PictureBox
        Me.imgcloud5 = New System.Windows.Forms.PictureBox
        Me.imgcloud6 = New System.Windows.Forms.PictureBox
        Me.imgcloud7 = New System.Windows.Forms.PictureBox
        Me.imgcloud8 = New System.Windows.Forms.PictureBox
        Me.imgcloud9 = New System.Windows.Forms.PictureBox
        Me.imgcloud10 = New System.Windows.Forms.PictureBox
        Me.imgcloud11 = New System.Windows.Forms.PictureBox
        Me.imgcloud12 = New System.Windows.Forms.PictureBox
        Me.imgcloud13 = New System.Windows.Forms.PictureBox
        Me.imgcloud14 = New System.Windows.Forms.PictureBox
        Me.imgcloud15 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.shp_select = New System.Windows.Forms.PictureBox
        Me.CloudText1 = New AxRichTextLib.AxRichTextBox
        Me.CloudText2 = New AxRichTextLib.AxRichTextBox
        Me.CloudText3 = New AxRichTextLib.AxRichTextBox
        Me.CloudText4 = New AxRichTextLib.AxRichTextBox
        Me.CloudText5 = New AxRichTextLib.AxRichTextBox
        Me.CloudText6 = New AxRichTextLib.AxRichTextBox
        Me.CloudText7 = New AxRichTextLib.AxRichTextBox
        Me.CloudText8 = New AxRichTextLib.AxRichTextBox
        Me.CloudText9 = New AxRichTextLib.AxRichTextBox
        Me.CloudText10 = New AxRichTextLib.AxRichTextBox
        Me.CloudText11 = New AxRichTextLib.AxRichTextBox
        Me.CloudText12 = New AxRichTextLib.AxRichTextBox
        Me.CloudText13 = New AxRichTextLib.AxRichTextBox
        Me.CloudText14 = New AxRichTextLib.AxRichTextBox
        Me.CloudText15 = New AxRichTextLib.AxRichTextBox
        Me.WriteBox1 = New AxRichTextLib.AxRichTextBox
        Me.CmdOver = New System.Windows.Forms.Button
        Me.LblWriteText = New System.Windows.Forms.Label
        Me.LblScore = New System.Windows.Forms.Label
        Me.MissedImage = New System.Windows.Forms.PictureBox
        Me.GameOverPicture = New System.Windows.Forms.PictureBox
        Me.InstitueLogo = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        CType(Me.imgcloud1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcloud15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shp_select, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloudText15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WriteBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MissedImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameOverPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackgroundImage = My.Resources.Resources.CloseClouds
        Me.BtnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.FlatAppearance.BorderSize = 0
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(1237, 12)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(21, 21)
        Me.BtnClose.TabIndex = 136
        Me.BtnClose.UseVisualStyleBackColor = True
        Me.BtnClose.Visible = False
        '
        'BtnNext
        '
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.Location = New System.Drawing.Point(987, 601)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(232, 50)
        Me.BtnNext.TabIndex = 138
        Me.BtnNext.Text = "Next"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(987, 667)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(232, 46)
        Me.BtnCancel.TabIndex = 139
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'imgcloud1
        '
        Me.imgcloud1.Image = My.Resources.Resources.CloudImage
        Me.imgcloud1.Location = New System.Drawing.Point(52, 328)
        Me.imgcloud1.Name = "imgcloud1"
        Me.imgcloud1.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud1.TabIndex = 140
        Me.imgcloud1.TabStop = False
        Me.imgcloud1.Visible = False
        '
        'imgcloud2
        '
        Me.imgcloud2.Image = My.Resources.Resources.CloudImage
        Me.imgcloud2.Location = New System.Drawing.Point(52, 235)
        Me.imgcloud2.Name = "imgcloud2"
        Me.imgcloud2.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud2.TabIndex = 141
        Me.imgcloud2.TabStop = False
        Me.imgcloud2.Visible = False
        '
        'imgcloud3
        '
        Me.imgcloud3.Image = My.Resources.Resources.CloudImage
        Me.imgcloud3.Location = New System.Drawing.Point(52, 146)
        Me.imgcloud3.Name = "imgcloud3"
        Me.imgcloud3.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud3.TabIndex = 142
        Me.imgcloud3.TabStop = False
        Me.imgcloud3.Visible = False
        '
        'imgcloud4
        '
        Me.imgcloud4.Image = My.Resources.Resources.CloudImage
        Me.imgcloud4.Location = New System.Drawing.Point(52, 45)
        Me.imgcloud4.Name = "imgcloud4"
        Me.imgcloud4.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud4.TabIndex = 143
        Me.imgcloud4.TabStop = False
        Me.imgcloud4.Visible = False
        '
        'imgcloud5
        '
        Me.imgcloud5.Image = My.Resources.Resources.CloudImage
        Me.imgcloud5.Location = New System.Drawing.Point(245, 328)
        Me.imgcloud5.Name = "imgcloud5"
        Me.imgcloud5.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud5.TabIndex = 144
        Me.imgcloud5.TabStop = False
        Me.imgcloud5.Visible = False
        '
        'imgcloud6
        '
        Me.imgcloud6.Image = My.Resources.Resources.CloudImage
        Me.imgcloud6.Location = New System.Drawing.Point(245, 235)
        Me.imgcloud6.Name = "imgcloud6"
        Me.imgcloud6.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud6.TabIndex = 145
        Me.imgcloud6.TabStop = False
        Me.imgcloud6.Visible = False
        '
        'imgcloud7
        '
        Me.imgcloud7.Image = My.Resources.Resources.CloudImage
        Me.imgcloud7.Location = New System.Drawing.Point(245, 146)
        Me.imgcloud7.Name = "imgcloud7"
        Me.imgcloud7.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud7.TabIndex = 146
        Me.imgcloud7.TabStop = False
        Me.imgcloud7.Visible = False
        '
        'imgcloud8
        '
        Me.imgcloud8.Image = My.Resources.Resources.CloudImage
        Me.imgcloud8.Location = New System.Drawing.Point(245, 45)
        Me.imgcloud8.Name = "imgcloud8"
        Me.imgcloud8.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud8.TabIndex = 147
        Me.imgcloud8.TabStop = False
        Me.imgcloud8.Visible = False
        '
        'imgcloud9
        '
        Me.imgcloud9.Image = My.Resources.Resources.CloudImage
        Me.imgcloud9.Location = New System.Drawing.Point(424, 328)
        Me.imgcloud9.Name = "imgcloud9"
        Me.imgcloud9.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud9.TabIndex = 148
        Me.imgcloud9.TabStop = False
        Me.imgcloud9.Visible = False
        '
        'imgcloud10
        '
        Me.imgcloud10.Image = My.Resources.Resources.CloudImage
        Me.imgcloud10.Location = New System.Drawing.Point(424, 235)
        Me.imgcloud10.Name = "imgcloud10"
        Me.imgcloud10.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud10.TabIndex = 149
        Me.imgcloud10.TabStop = False
        Me.imgcloud10.Visible = False
        '
        'imgcloud11
        '
        Me.imgcloud11.Image = My.Resources.Resources.CloudImage
        Me.imgcloud11.Location = New System.Drawing.Point(424, 146)
        Me.imgcloud11.Name = "imgcloud11"
        Me.imgcloud11.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud11.TabIndex = 150
        Me.imgcloud11.TabStop = False
        Me.imgcloud11.Visible = False
        '
        'imgcloud12
        '
        Me.imgcloud12.Image = My.Resources.Resources.CloudImage
        Me.imgcloud12.Location = New System.Drawing.Point(424, 45)
        Me.imgcloud12.Name = "imgcloud12"
        Me.imgcloud12.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud12.TabIndex = 151
        Me.imgcloud12.TabStop = False
        Me.imgcloud12.Visible = False
        '
        'imgcloud13
        '
        Me.imgcloud13.Image = My.Resources.Resources.CloudImage
        Me.imgcloud13.Location = New System.Drawing.Point(620, 328)
        Me.imgcloud13.Name = "imgcloud13"
        Me.imgcloud13.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud13.TabIndex = 152
        Me.imgcloud13.TabStop = False
        Me.imgcloud13.Visible = False
        '
        'imgcloud14
        '
        Me.imgcloud14.Image = My.Resources.Resources.CloudImage
        Me.imgcloud14.Location = New System.Drawing.Point(620, 235)
        Me.imgcloud14.Name = "imgcloud14"
        Me.imgcloud14.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud14.TabIndex = 153
        Me.imgcloud14.TabStop = False
        Me.imgcloud14.Visible = False
        '
        'imgcloud15
        '
        Me.imgcloud15.Image = My.Resources.Resources.CloudImage
        Me.imgcloud15.Location = New System.Drawing.Point(620, 146)
        Me.imgcloud15.Name = "imgcloud15"
        Me.imgcloud15.Size = New System.Drawing.Size(120, 52)
        Me.imgcloud15.TabIndex = 154
        Me.imgcloud15.TabStop = False
        Me.imgcloud15.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'shp_select
        '
        Me.shp_select.Image = My.Resources.Resources.CloudSelectedImage
        Me.shp_select.Location = New System.Drawing.Point(608, 227)
        Me.shp_select.Name = "shp_select"
        Me.shp_select.Size = New System.Drawing.Size(147, 67)
        Me.shp_select.TabIndex = 174
        Me.shp_select.TabStop = False
        '
        'CloudText1
        '
        Me.CloudText1.Location = New System.Drawing.Point(52, 386)
        Me.CloudText1.Name = "CloudText1"
        Me.CloudText1.OcxState = CType(resources.GetObject("CloudText1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText1.Size = New System.Drawing.Size(120, 24)
        Me.CloudText1.TabIndex = 175
        Me.CloudText1.TabStop = False
        Me.CloudText1.Visible = False
        '
        'CloudText2
        '
        Me.CloudText2.Location = New System.Drawing.Point(52, 293)
        Me.CloudText2.Name = "CloudText2"
        Me.CloudText2.OcxState = CType(resources.GetObject("CloudText2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText2.Size = New System.Drawing.Size(120, 24)
        Me.CloudText2.TabIndex = 176
        Me.CloudText2.TabStop = False
        Me.CloudText2.Visible = False
        '
        'CloudText3
        '
        Me.CloudText3.Location = New System.Drawing.Point(52, 204)
        Me.CloudText3.Name = "CloudText3"
        Me.CloudText3.OcxState = CType(resources.GetObject("CloudText3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText3.Size = New System.Drawing.Size(120, 24)
        Me.CloudText3.TabIndex = 177
        Me.CloudText3.TabStop = False
        Me.CloudText3.Visible = False
        '
        'CloudText4
        '
        Me.CloudText4.Location = New System.Drawing.Point(52, 103)
        Me.CloudText4.Name = "CloudText4"
        Me.CloudText4.OcxState = CType(resources.GetObject("CloudText4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText4.Size = New System.Drawing.Size(120, 24)
        Me.CloudText4.TabIndex = 178
        Me.CloudText4.TabStop = False
        Me.CloudText4.Visible = False
        '
        'CloudText5
        '
        Me.CloudText5.Location = New System.Drawing.Point(245, 386)
        Me.CloudText5.Name = "CloudText5"
        Me.CloudText5.OcxState = CType(resources.GetObject("CloudText5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText5.Size = New System.Drawing.Size(120, 24)
        Me.CloudText5.TabIndex = 179
        Me.CloudText5.TabStop = False
        Me.CloudText5.Visible = False
        '
        'CloudText6
        '
        Me.CloudText6.Location = New System.Drawing.Point(245, 293)
        Me.CloudText6.Name = "CloudText6"
        Me.CloudText6.OcxState = CType(resources.GetObject("CloudText6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText6.Size = New System.Drawing.Size(120, 24)
        Me.CloudText6.TabIndex = 180
        Me.CloudText6.TabStop = False
        Me.CloudText6.Visible = False
        '
        'CloudText7
        '
        Me.CloudText7.Location = New System.Drawing.Point(245, 205)
        Me.CloudText7.Name = "CloudText7"
        Me.CloudText7.OcxState = CType(resources.GetObject("CloudText7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText7.Size = New System.Drawing.Size(120, 24)
        Me.CloudText7.TabIndex = 181
        Me.CloudText7.TabStop = False
        Me.CloudText7.Visible = False
        '
        'CloudText8
        '
        Me.CloudText8.Location = New System.Drawing.Point(245, 103)
        Me.CloudText8.Name = "CloudText8"
        Me.CloudText8.OcxState = CType(resources.GetObject("CloudText8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText8.Size = New System.Drawing.Size(120, 24)
        Me.CloudText8.TabIndex = 182
        Me.CloudText8.TabStop = False
        Me.CloudText8.Visible = False
        '
        'CloudText9
        '
        Me.CloudText9.Location = New System.Drawing.Point(424, 386)
        Me.CloudText9.Name = "CloudText9"
        Me.CloudText9.OcxState = CType(resources.GetObject("CloudText9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText9.Size = New System.Drawing.Size(120, 24)
        Me.CloudText9.TabIndex = 183
        Me.CloudText9.TabStop = False
        Me.CloudText9.Visible = False
        '
        'CloudText10
        '
        Me.CloudText10.Location = New System.Drawing.Point(424, 293)
        Me.CloudText10.Name = "CloudText10"
        Me.CloudText10.OcxState = CType(resources.GetObject("CloudText10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText10.Size = New System.Drawing.Size(120, 24)
        Me.CloudText10.TabIndex = 184
        Me.CloudText10.TabStop = False
        Me.CloudText10.Visible = False
        '
        'CloudText11
        '
        Me.CloudText11.Location = New System.Drawing.Point(424, 204)
        Me.CloudText11.Name = "CloudText11"
        Me.CloudText11.OcxState = CType(resources.GetObject("CloudText11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText11.Size = New System.Drawing.Size(146, 24)
        Me.CloudText11.TabIndex = 185
        Me.CloudText11.TabStop = False
        Me.CloudText11.Visible = False
        '
        'CloudText12
        '
        Me.CloudText12.Location = New System.Drawing.Point(424, 103)
        Me.CloudText12.Name = "CloudText12"
        Me.CloudText12.OcxState = CType(resources.GetObject("CloudText12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText12.Size = New System.Drawing.Size(120, 24)
        Me.CloudText12.TabIndex = 186
        Me.CloudText12.TabStop = False
        Me.CloudText12.Visible = False
        '
        'CloudText13
        '
        Me.CloudText13.Location = New System.Drawing.Point(620, 386)
        Me.CloudText13.Name = "CloudText13"
        Me.CloudText13.OcxState = CType(resources.GetObject("CloudText13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText13.Size = New System.Drawing.Size(120, 24)
        Me.CloudText13.TabIndex = 187
        Me.CloudText13.TabStop = False
        Me.CloudText13.Visible = False
        '
        'CloudText14
        '
        Me.CloudText14.Location = New System.Drawing.Point(620, 293)
        Me.CloudText14.Name = "CloudText14"
        Me.CloudText14.OcxState = CType(resources.GetObject("CloudText14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText14.Size = New System.Drawing.Size(120, 24)
        Me.CloudText14.TabIndex = 188
        Me.CloudText14.TabStop = False
        Me.CloudText14.Visible = False
        '
        'CloudText15
        '
        Me.CloudText15.Location = New System.Drawing.Point(620, 204)
        Me.CloudText15.Name = "CloudText15"
        Me.CloudText15.OcxState = CType(resources.GetObject("CloudText15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CloudText15.Size = New System.Drawing.Size(120, 24)
        Me.CloudText15.TabIndex = 189
        Me.CloudText15.TabStop = False
        Me.CloudText15.Visible = False
        '
        'WriteBox1
        '
        Me.WriteBox1.Location = New System.Drawing.Point(101, 686)
        Me.WriteBox1.Name = "WriteBox1"
        Me.WriteBox1.OcxState = CType(resources.GetObject("WriteBox1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WriteBox1.Size = New System.Drawing.Size(138, 30)
        Me.WriteBox1.TabIndex = 0
        '
        'CmdOver
        '
        Me.CmdOver.Location = New System.Drawing.Point(245, 686)
        Me.CmdOver.Name = "CmdOver"
        Me.CmdOver.Size = New System.Drawing.Size(139, 27)
        Me.CmdOver.TabIndex = 192
        Me.CmdOver.Text = "Game Over"
        Me.CmdOver.UseVisualStyleBackColor = True
        '
        'LblWriteText
        '
        Me.LblWriteText.Location = New System.Drawing.Point(388, 413)
        Me.LblWriteText.Name = "LblWriteText"
        Me.LblWriteText.Size = New System.Drawing.Size(182, 24)
        Me.LblWriteText.TabIndex = 193
        '
        'LblScore
        '
        Me.LblScore.BackColor = System.Drawing.Color.Transparent
        Me.LblScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblScore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblScore.Location = New System.Drawing.Point(1052, 162)
        Me.LblScore.Name = "LblScore"
        Me.LblScore.Size = New System.Drawing.Size(156, 27)
        Me.LblScore.TabIndex = 194
        Me.LblScore.Text = "0"
        Me.LblScore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MissedImage
        '
        Me.MissedImage.Image = My.Resources.Resources.CloudMissed0
        Me.MissedImage.Location = New System.Drawing.Point(979, 215)
        Me.MissedImage.Name = "MissedImage"
        Me.MissedImage.Size = New System.Drawing.Size(129, 26)
        Me.MissedImage.TabIndex = 195
        Me.MissedImage.TabStop = False
        Me.MissedImage.Visible = False
        '
        'GameOverPicture
        '
        Me.GameOverPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameOverPicture.Image = My.Resources.Resources.GameOver
        Me.GameOverPicture.Location = New System.Drawing.Point(52, 103)
        Me.GameOverPicture.Name = "GameOverPicture"
        Me.GameOverPicture.Size = New System.Drawing.Size(305, 106)
        Me.GameOverPicture.TabIndex = 196
        Me.GameOverPicture.TabStop = False
        Me.GameOverPicture.Visible = False
        '
        'InstitueLogo
        '
        Me.InstitueLogo.Image = My.Resources.Resources.InstituteLogo
        Me.InstitueLogo.Location = New System.Drawing.Point(1013, 460)
        Me.InstitueLogo.Name = "InstitueLogo"
        Me.InstitueLogo.Size = New System.Drawing.Size(171, 61)
        Me.InstitueLogo.TabIndex = 269
        Me.InstitueLogo.TabStop = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(975, 159)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 30)
        Me.Label19.TabIndex = 270
        Me.Label19.Text = "Score "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloudsGameForm
        '
        Me.AcceptButton = Me.BtnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BasicRowBG1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(1270, 770)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.InstitueLogo)
        Me.Controls.Add(Me.GameOverPicture)
        Me.Controls.Add(Me.MissedImage)
        Me.Controls.Add(Me.LblScore)
        Me.Controls.Add(Me.LblWriteText)
        Me.Controls.Add(Me.CmdOver)
        Me.Controls.Add(Me.WriteBox1)
        Me.Controls.Add(Me.CloudText15)
        Me.Controls.Add(Me.CloudText14)
        Me.Controls.Add(Me.CloudText13)
        Me.Controls.Add(Me.CloudText12)
        Me.Controls.Add(Me.CloudText11)
        Me.Controls.Add(Me.CloudText10)
        Me.Controls.Add(Me.CloudText9)
        Me.Controls.Add(Me.CloudText8)
        Me.Controls.Add(Me.CloudText7)
        Me.Controls.Add(Me.CloudText6)
        Me.Controls.Add(Me.CloudText5)
        Me.Controls.Add(Me.CloudText4)
        Me.Controls.Add(Me.CloudText3)
        Me.Controls.Add(Me.CloudText2)
        Me.Controls.Add(Me.CloudText1)
        Me.Controls.Add(Me.imgcloud15)
        Me.Controls.Add(Me.imgcloud14)
        Me.Controls.Add(Me.imgcloud13)
        Me.Controls.Add(Me.imgcloud12)
        Me.Controls.Add(Me.imgcloud11)
        Me.Controls.Add(Me.imgcloud10)
        Me.Controls.Add(Me.imgcloud9)
        Me.Controls.Add(Me.imgcloud8)
        Me.Controls.Add(Me.imgcloud7)
        Me.Controls.Add(Me.imgcloud6)
        Me.Controls.Add(Me.imgcloud5)
        Me.Controls.Add(Me.imgcloud4)
        Me.Controls.Add(Me.imgcloud3)
        Me.Controls.Add(Me.imgcloud2)
        Me.Controls.Add(Me.imgcloud1)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.shp_select)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CloudsGameForm"
        Me.Text = "CloudsGameForm"
        CType(Me.imgcloud1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcloud15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shp_select, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CloudText15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WriteBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MissedImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameOverPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents imgcloud1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud6 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud7 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud9 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud10 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud11 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud12 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud13 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud14 As System.Windows.Forms.PictureBox
    Friend WithEvents imgcloud15 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents shp_select As System.Windows.Forms.PictureBox
    Friend WithEvents CloudText1 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText2 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText3 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText4 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText5 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText6 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText7 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText8 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText9 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText10 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText11 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText12 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText13 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText14 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CloudText15 As AxRichTextLib.AxRichTextBox
    Friend WithEvents WriteBox1 As AxRichTextLib.AxRichTextBox
    Friend WithEvents CmdOver As System.Windows.Forms.Button
    Friend WithEvents LblWriteText As System.Windows.Forms.Label
    Friend WithEvents LblScore As System.Windows.Forms.Label
    Friend WithEvents MissedImage As System.Windows.Forms.PictureBox
    Friend WithEvents GameOverPicture As System.Windows.Forms.PictureBox
    Friend WithEvents InstitueLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
