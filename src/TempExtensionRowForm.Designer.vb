<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TempExtensionRowForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TempExtensionRowForm))
        Me.RTBoxExerciseText = New System.Windows.Forms.RichTextBox
        Me.BtnRightAlt = New System.Windows.Forms.Button
        Me.BtnEnter = New System.Windows.Forms.Button
        Me.BtnRightCtrl = New System.Windows.Forms.Button
        Me.BtnContextMenu = New System.Windows.Forms.Button
        Me.BtnRightWindow = New System.Windows.Forms.Button
        Me.BtnSpace = New System.Windows.Forms.Button
        Me.BtnLeftAlt = New System.Windows.Forms.Button
        Me.BtnLeftWindow = New System.Windows.Forms.Button
        Me.BtnLeftCtrl = New System.Windows.Forms.Button
        Me.BtnRightShift = New System.Windows.Forms.Button
        Me.BtnLeftShift = New System.Windows.Forms.Button
        Me.BtnPipe = New System.Windows.Forms.Button
        Me.BtnBS = New System.Windows.Forms.Button
        Me.BtnPlus = New System.Windows.Forms.Button
        Me.BtnMinus = New System.Windows.Forms.Button
        Me.BtnRightBress = New System.Windows.Forms.Button
        Me.BtnLeftBress = New System.Windows.Forms.Button
        Me.BtnQuot = New System.Windows.Forms.Button
        Me.BtnCaps = New System.Windows.Forms.Button
        Me.BtnTab = New System.Windows.Forms.Button
        Me.BtnTiled = New System.Windows.Forms.Button
        Me.BtnQueMark = New System.Windows.Forms.Button
        Me.BtnGreaterThan = New System.Windows.Forms.Button
        Me.BtnLessThan = New System.Windows.Forms.Button
        Me.BtnM = New System.Windows.Forms.Button
        Me.BtnN = New System.Windows.Forms.Button
        Me.BtnB = New System.Windows.Forms.Button
        Me.BtnV = New System.Windows.Forms.Button
        Me.BtnC = New System.Windows.Forms.Button
        Me.BtnX = New System.Windows.Forms.Button
        Me.BtnZ = New System.Windows.Forms.Button
        Me.BtnColon = New System.Windows.Forms.Button
        Me.BtnL = New System.Windows.Forms.Button
        Me.BtnK = New System.Windows.Forms.Button
        Me.BtnJ = New System.Windows.Forms.Button
        Me.BtnH = New System.Windows.Forms.Button
        Me.BtnG = New System.Windows.Forms.Button
        Me.BtnF = New System.Windows.Forms.Button
        Me.BtnD = New System.Windows.Forms.Button
        Me.BtnS = New System.Windows.Forms.Button
        Me.BtnA = New System.Windows.Forms.Button
        Me.BtnP = New System.Windows.Forms.Button
        Me.BtnO = New System.Windows.Forms.Button
        Me.BtnI = New System.Windows.Forms.Button
        Me.BtnU = New System.Windows.Forms.Button
        Me.BtnY = New System.Windows.Forms.Button
        Me.BtnT = New System.Windows.Forms.Button
        Me.BtnR = New System.Windows.Forms.Button
        Me.BtnE = New System.Windows.Forms.Button
        Me.BtnW = New System.Windows.Forms.Button
        Me.BtnQ = New System.Windows.Forms.Button
        Me.Btn0 = New System.Windows.Forms.Button
        Me.Btn9 = New System.Windows.Forms.Button
        Me.Btn8 = New System.Windows.Forms.Button
        Me.Btn7 = New System.Windows.Forms.Button
        Me.Btn6 = New System.Windows.Forms.Button
        Me.Btn5 = New System.Windows.Forms.Button
        Me.Btn4 = New System.Windows.Forms.Button
        Me.Btn3 = New System.Windows.Forms.Button
        Me.Btn2 = New System.Windows.Forms.Button
        Me.Btn1 = New System.Windows.Forms.Button
        Me.BtnTemp = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RTBoxExerciseText
        '
        Me.RTBoxExerciseText.BackColor = System.Drawing.Color.White
        Me.RTBoxExerciseText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBoxExerciseText.Location = New System.Drawing.Point(26, 81)
        Me.RTBoxExerciseText.Multiline = False
        Me.RTBoxExerciseText.Name = "RTBoxExerciseText"
        Me.RTBoxExerciseText.ReadOnly = True
        Me.RTBoxExerciseText.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RTBoxExerciseText.Size = New System.Drawing.Size(524, 77)
        Me.RTBoxExerciseText.TabIndex = 8
        Me.RTBoxExerciseText.TabStop = False
        Me.RTBoxExerciseText.Text = "Your Exercise Text Here."
        '
        'BtnRightAlt
        '
        Me.BtnRightAlt.BackgroundImage = CType(resources.GetObject("BtnRightAlt.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightAlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightAlt.Location = New System.Drawing.Point(400, 337)
        Me.BtnRightAlt.Name = "BtnRightAlt"
        Me.BtnRightAlt.Size = New System.Drawing.Size(45, 40)
        Me.BtnRightAlt.TabIndex = 131
        Me.BtnRightAlt.UseVisualStyleBackColor = True
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = CType(resources.GetObject("BtnEnter.BackgroundImage"), System.Drawing.Image)
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnter.Location = New System.Drawing.Point(500, 253)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(74, 40)
        Me.BtnEnter.TabIndex = 130
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'BtnRightCtrl
        '
        Me.BtnRightCtrl.BackgroundImage = CType(resources.GetObject("BtnRightCtrl.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightCtrl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightCtrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightCtrl.Location = New System.Drawing.Point(532, 337)
        Me.BtnRightCtrl.Name = "BtnRightCtrl"
        Me.BtnRightCtrl.Size = New System.Drawing.Size(42, 40)
        Me.BtnRightCtrl.TabIndex = 129
        Me.BtnRightCtrl.UseVisualStyleBackColor = True
        '
        'BtnContextMenu
        '
        Me.BtnContextMenu.BackgroundImage = CType(resources.GetObject("BtnContextMenu.BackgroundImage"), System.Drawing.Image)
        Me.BtnContextMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnContextMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnContextMenu.Location = New System.Drawing.Point(490, 337)
        Me.BtnContextMenu.Name = "BtnContextMenu"
        Me.BtnContextMenu.Size = New System.Drawing.Size(40, 40)
        Me.BtnContextMenu.TabIndex = 128
        Me.BtnContextMenu.UseVisualStyleBackColor = True
        '
        'BtnRightWindow
        '
        Me.BtnRightWindow.BackgroundImage = CType(resources.GetObject("BtnRightWindow.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightWindow.Location = New System.Drawing.Point(447, 337)
        Me.BtnRightWindow.Name = "BtnRightWindow"
        Me.BtnRightWindow.Size = New System.Drawing.Size(41, 40)
        Me.BtnRightWindow.TabIndex = 127
        Me.BtnRightWindow.UseVisualStyleBackColor = True
        '
        'BtnSpace
        '
        Me.BtnSpace.BackgroundImage = CType(resources.GetObject("BtnSpace.BackgroundImage"), System.Drawing.Image)
        Me.BtnSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSpace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSpace.Location = New System.Drawing.Point(153, 337)
        Me.BtnSpace.Name = "BtnSpace"
        Me.BtnSpace.Size = New System.Drawing.Size(245, 40)
        Me.BtnSpace.TabIndex = 126
        Me.BtnSpace.UseVisualStyleBackColor = True
        '
        'BtnLeftAlt
        '
        Me.BtnLeftAlt.BackgroundImage = CType(resources.GetObject("BtnLeftAlt.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftAlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftAlt.Location = New System.Drawing.Point(107, 337)
        Me.BtnLeftAlt.Name = "BtnLeftAlt"
        Me.BtnLeftAlt.Size = New System.Drawing.Size(44, 40)
        Me.BtnLeftAlt.TabIndex = 125
        Me.BtnLeftAlt.UseVisualStyleBackColor = True
        '
        'BtnLeftWindow
        '
        Me.BtnLeftWindow.BackgroundImage = CType(resources.GetObject("BtnLeftWindow.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftWindow.Location = New System.Drawing.Point(60, 337)
        Me.BtnLeftWindow.Name = "BtnLeftWindow"
        Me.BtnLeftWindow.Size = New System.Drawing.Size(45, 40)
        Me.BtnLeftWindow.TabIndex = 124
        Me.BtnLeftWindow.UseVisualStyleBackColor = True
        '
        'BtnLeftCtrl
        '
        Me.BtnLeftCtrl.BackgroundImage = CType(resources.GetObject("BtnLeftCtrl.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftCtrl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftCtrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftCtrl.Location = New System.Drawing.Point(15, 337)
        Me.BtnLeftCtrl.Name = "BtnLeftCtrl"
        Me.BtnLeftCtrl.Size = New System.Drawing.Size(43, 40)
        Me.BtnLeftCtrl.TabIndex = 123
        Me.BtnLeftCtrl.UseVisualStyleBackColor = True
        '
        'BtnRightShift
        '
        Me.BtnRightShift.BackgroundImage = CType(resources.GetObject("BtnRightShift.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightShift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightShift.Location = New System.Drawing.Point(483, 295)
        Me.BtnRightShift.Name = "BtnRightShift"
        Me.BtnRightShift.Size = New System.Drawing.Size(91, 40)
        Me.BtnRightShift.TabIndex = 122
        Me.BtnRightShift.UseVisualStyleBackColor = True
        '
        'BtnLeftShift
        '
        Me.BtnLeftShift.BackgroundImage = CType(resources.GetObject("BtnLeftShift.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftShift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftShift.Location = New System.Drawing.Point(15, 295)
        Me.BtnLeftShift.Name = "BtnLeftShift"
        Me.BtnLeftShift.Size = New System.Drawing.Size(76, 40)
        Me.BtnLeftShift.TabIndex = 121
        Me.BtnLeftShift.UseVisualStyleBackColor = True
        '
        'BtnPipe
        '
        Me.BtnPipe.BackgroundImage = CType(resources.GetObject("BtnPipe.BackgroundImage"), System.Drawing.Image)
        Me.BtnPipe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPipe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPipe.Location = New System.Drawing.Point(537, 211)
        Me.BtnPipe.Name = "BtnPipe"
        Me.BtnPipe.Size = New System.Drawing.Size(37, 40)
        Me.BtnPipe.TabIndex = 120
        Me.BtnPipe.UseVisualStyleBackColor = True
        '
        'BtnBS
        '
        Me.BtnBS.BackgroundImage = CType(resources.GetObject("BtnBS.BackgroundImage"), System.Drawing.Image)
        Me.BtnBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBS.Location = New System.Drawing.Point(523, 169)
        Me.BtnBS.Name = "BtnBS"
        Me.BtnBS.Size = New System.Drawing.Size(51, 40)
        Me.BtnBS.TabIndex = 119
        Me.BtnBS.UseVisualStyleBackColor = True
        '
        'BtnPlus
        '
        Me.BtnPlus.BackgroundImage = CType(resources.GetObject("BtnPlus.BackgroundImage"), System.Drawing.Image)
        Me.BtnPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPlus.Location = New System.Drawing.Point(484, 169)
        Me.BtnPlus.Name = "BtnPlus"
        Me.BtnPlus.Size = New System.Drawing.Size(37, 40)
        Me.BtnPlus.TabIndex = 118
        Me.BtnPlus.UseVisualStyleBackColor = True
        '
        'BtnMinus
        '
        Me.BtnMinus.BackgroundImage = CType(resources.GetObject("BtnMinus.BackgroundImage"), System.Drawing.Image)
        Me.BtnMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinus.Location = New System.Drawing.Point(445, 169)
        Me.BtnMinus.Name = "BtnMinus"
        Me.BtnMinus.Size = New System.Drawing.Size(37, 40)
        Me.BtnMinus.TabIndex = 117
        Me.BtnMinus.UseVisualStyleBackColor = True
        '
        'BtnRightBress
        '
        Me.BtnRightBress.BackgroundImage = My.Resources.Resources.RightBress
        Me.BtnRightBress.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightBress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightBress.Location = New System.Drawing.Point(498, 211)
        Me.BtnRightBress.Name = "BtnRightBress"
        Me.BtnRightBress.Size = New System.Drawing.Size(37, 40)
        Me.BtnRightBress.TabIndex = 116
        Me.BtnRightBress.UseVisualStyleBackColor = True
        '
        'BtnLeftBress
        '
        Me.BtnLeftBress.BackgroundImage = My.Resources.Resources.LeftBress
        Me.BtnLeftBress.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftBress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftBress.Location = New System.Drawing.Point(459, 211)
        Me.BtnLeftBress.Name = "BtnLeftBress"
        Me.BtnLeftBress.Size = New System.Drawing.Size(37, 40)
        Me.BtnLeftBress.TabIndex = 115
        Me.BtnLeftBress.UseVisualStyleBackColor = True
        '
        'BtnQuot
        '
        Me.BtnQuot.BackgroundImage = My.Resources.Resources.Quot
        Me.BtnQuot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQuot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQuot.Location = New System.Drawing.Point(461, 253)
        Me.BtnQuot.Name = "BtnQuot"
        Me.BtnQuot.Size = New System.Drawing.Size(37, 40)
        Me.BtnQuot.TabIndex = 114
        Me.BtnQuot.UseVisualStyleBackColor = True
        '
        'BtnCaps
        '
        Me.BtnCaps.BackgroundImage = CType(resources.GetObject("BtnCaps.BackgroundImage"), System.Drawing.Image)
        Me.BtnCaps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCaps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCaps.Location = New System.Drawing.Point(16, 253)
        Me.BtnCaps.Name = "BtnCaps"
        Me.BtnCaps.Size = New System.Drawing.Size(53, 40)
        Me.BtnCaps.TabIndex = 113
        Me.BtnCaps.UseVisualStyleBackColor = True
        '
        'BtnTab
        '
        Me.BtnTab.BackgroundImage = CType(resources.GetObject("BtnTab.BackgroundImage"), System.Drawing.Image)
        Me.BtnTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTab.Location = New System.Drawing.Point(16, 211)
        Me.BtnTab.Name = "BtnTab"
        Me.BtnTab.Size = New System.Drawing.Size(51, 40)
        Me.BtnTab.TabIndex = 112
        Me.BtnTab.UseVisualStyleBackColor = True
        '
        'BtnTiled
        '
        Me.BtnTiled.BackgroundImage = CType(resources.GetObject("BtnTiled.BackgroundImage"), System.Drawing.Image)
        Me.BtnTiled.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTiled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTiled.Location = New System.Drawing.Point(16, 169)
        Me.BtnTiled.Name = "BtnTiled"
        Me.BtnTiled.Size = New System.Drawing.Size(37, 40)
        Me.BtnTiled.TabIndex = 111
        Me.BtnTiled.UseVisualStyleBackColor = True
        '
        'BtnQueMark
        '
        Me.BtnQueMark.BackgroundImage = My.Resources.Resources.QueMark
        Me.BtnQueMark.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQueMark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQueMark.Location = New System.Drawing.Point(444, 295)
        Me.BtnQueMark.Name = "BtnQueMark"
        Me.BtnQueMark.Size = New System.Drawing.Size(37, 40)
        Me.BtnQueMark.TabIndex = 110
        Me.BtnQueMark.UseVisualStyleBackColor = True
        '
        'BtnGreaterThan
        '
        Me.BtnGreaterThan.BackgroundImage = My.Resources.Resources.GraterThan
        Me.BtnGreaterThan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGreaterThan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGreaterThan.Location = New System.Drawing.Point(405, 295)
        Me.BtnGreaterThan.Name = "BtnGreaterThan"
        Me.BtnGreaterThan.Size = New System.Drawing.Size(37, 40)
        Me.BtnGreaterThan.TabIndex = 109
        Me.BtnGreaterThan.UseVisualStyleBackColor = True
        '
        'BtnLessThan
        '
        Me.BtnLessThan.BackgroundImage = My.Resources.Resources.LessThan
        Me.BtnLessThan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLessThan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLessThan.Location = New System.Drawing.Point(366, 295)
        Me.BtnLessThan.Name = "BtnLessThan"
        Me.BtnLessThan.Size = New System.Drawing.Size(37, 40)
        Me.BtnLessThan.TabIndex = 108
        Me.BtnLessThan.UseVisualStyleBackColor = True
        '
        'BtnM
        '
        Me.BtnM.BackgroundImage = My.Resources.Resources.M
        Me.BtnM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnM.Location = New System.Drawing.Point(327, 295)
        Me.BtnM.Name = "BtnM"
        Me.BtnM.Size = New System.Drawing.Size(37, 40)
        Me.BtnM.TabIndex = 107
        Me.BtnM.UseVisualStyleBackColor = True
        '
        'BtnN
        '
        Me.BtnN.BackgroundImage = My.Resources.Resources.N
        Me.BtnN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnN.Location = New System.Drawing.Point(288, 295)
        Me.BtnN.Name = "BtnN"
        Me.BtnN.Size = New System.Drawing.Size(37, 40)
        Me.BtnN.TabIndex = 106
        Me.BtnN.UseVisualStyleBackColor = True
        '
        'BtnB
        '
        Me.BtnB.BackgroundImage = My.Resources.Resources.B
        Me.BtnB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Location = New System.Drawing.Point(249, 295)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(37, 40)
        Me.BtnB.TabIndex = 105
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'BtnV
        '
        Me.BtnV.BackgroundImage = My.Resources.Resources.V
        Me.BtnV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnV.Location = New System.Drawing.Point(210, 295)
        Me.BtnV.Name = "BtnV"
        Me.BtnV.Size = New System.Drawing.Size(37, 40)
        Me.BtnV.TabIndex = 104
        Me.BtnV.UseVisualStyleBackColor = True
        '
        'BtnC
        '
        Me.BtnC.BackgroundImage = My.Resources.Resources.C
        Me.BtnC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Location = New System.Drawing.Point(171, 295)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(37, 40)
        Me.BtnC.TabIndex = 103
        Me.BtnC.UseVisualStyleBackColor = True
        '
        'BtnX
        '
        Me.BtnX.BackgroundImage = My.Resources.Resources.X
        Me.BtnX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnX.Location = New System.Drawing.Point(132, 295)
        Me.BtnX.Name = "BtnX"
        Me.BtnX.Size = New System.Drawing.Size(37, 40)
        Me.BtnX.TabIndex = 102
        Me.BtnX.UseVisualStyleBackColor = True
        '
        'BtnZ
        '
        Me.BtnZ.BackgroundImage = My.Resources.Resources.Z
        Me.BtnZ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZ.Location = New System.Drawing.Point(93, 295)
        Me.BtnZ.Name = "BtnZ"
        Me.BtnZ.Size = New System.Drawing.Size(37, 40)
        Me.BtnZ.TabIndex = 101
        Me.BtnZ.UseVisualStyleBackColor = True
        '
        'BtnColon
        '
        Me.BtnColon.BackgroundImage = My.Resources.Resources.Colon
        Me.BtnColon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnColon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnColon.Location = New System.Drawing.Point(422, 253)
        Me.BtnColon.Name = "BtnColon"
        Me.BtnColon.Size = New System.Drawing.Size(37, 40)
        Me.BtnColon.TabIndex = 100
        Me.BtnColon.UseVisualStyleBackColor = True
        '
        'BtnL
        '
        Me.BtnL.BackgroundImage = My.Resources.Resources.L
        Me.BtnL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnL.Location = New System.Drawing.Point(382, 253)
        Me.BtnL.Name = "BtnL"
        Me.BtnL.Size = New System.Drawing.Size(37, 40)
        Me.BtnL.TabIndex = 99
        Me.BtnL.UseVisualStyleBackColor = True
        '
        'BtnK
        '
        Me.BtnK.BackgroundImage = My.Resources.Resources.K
        Me.BtnK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Location = New System.Drawing.Point(343, 253)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(37, 40)
        Me.BtnK.TabIndex = 98
        Me.BtnK.UseVisualStyleBackColor = True
        '
        'BtnJ
        '
        Me.BtnJ.BackgroundImage = My.Resources.Resources.J
        Me.BtnJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJ.Location = New System.Drawing.Point(304, 253)
        Me.BtnJ.Name = "BtnJ"
        Me.BtnJ.Size = New System.Drawing.Size(37, 40)
        Me.BtnJ.TabIndex = 97
        Me.BtnJ.UseVisualStyleBackColor = True
        '
        'BtnH
        '
        Me.BtnH.BackgroundImage = My.Resources.Resources.H
        Me.BtnH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Location = New System.Drawing.Point(265, 253)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(37, 40)
        Me.BtnH.TabIndex = 96
        Me.BtnH.UseVisualStyleBackColor = True
        '
        'BtnG
        '
        Me.BtnG.BackgroundImage = My.Resources.Resources.G
        Me.BtnG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnG.Location = New System.Drawing.Point(226, 253)
        Me.BtnG.Name = "BtnG"
        Me.BtnG.Size = New System.Drawing.Size(37, 40)
        Me.BtnG.TabIndex = 95
        Me.BtnG.UseVisualStyleBackColor = True
        '
        'BtnF
        '
        Me.BtnF.BackgroundImage = My.Resources.Resources.F
        Me.BtnF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnF.Location = New System.Drawing.Point(187, 253)
        Me.BtnF.Name = "BtnF"
        Me.BtnF.Size = New System.Drawing.Size(37, 40)
        Me.BtnF.TabIndex = 94
        Me.BtnF.UseVisualStyleBackColor = True
        '
        'BtnD
        '
        Me.BtnD.BackgroundImage = My.Resources.Resources.D
        Me.BtnD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnD.Location = New System.Drawing.Point(148, 253)
        Me.BtnD.Name = "BtnD"
        Me.BtnD.Size = New System.Drawing.Size(37, 40)
        Me.BtnD.TabIndex = 93
        Me.BtnD.UseVisualStyleBackColor = True
        '
        'BtnS
        '
        Me.BtnS.BackgroundImage = My.Resources.Resources.S
        Me.BtnS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnS.Location = New System.Drawing.Point(109, 253)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(37, 40)
        Me.BtnS.TabIndex = 92
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'BtnA
        '
        Me.BtnA.BackgroundImage = My.Resources.Resources.A
        Me.BtnA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnA.Location = New System.Drawing.Point(71, 253)
        Me.BtnA.Name = "BtnA"
        Me.BtnA.Size = New System.Drawing.Size(37, 40)
        Me.BtnA.TabIndex = 91
        Me.BtnA.UseVisualStyleBackColor = True
        '
        'BtnP
        '
        Me.BtnP.BackgroundImage = My.Resources.Resources.P
        Me.BtnP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnP.Location = New System.Drawing.Point(420, 211)
        Me.BtnP.Name = "BtnP"
        Me.BtnP.Size = New System.Drawing.Size(37, 40)
        Me.BtnP.TabIndex = 90
        Me.BtnP.UseVisualStyleBackColor = True
        '
        'BtnO
        '
        Me.BtnO.BackgroundImage = My.Resources.Resources.O
        Me.BtnO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnO.Location = New System.Drawing.Point(381, 211)
        Me.BtnO.Name = "BtnO"
        Me.BtnO.Size = New System.Drawing.Size(37, 40)
        Me.BtnO.TabIndex = 89
        Me.BtnO.UseVisualStyleBackColor = True
        '
        'BtnI
        '
        Me.BtnI.BackgroundImage = My.Resources.Resources.I
        Me.BtnI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnI.Location = New System.Drawing.Point(342, 211)
        Me.BtnI.Name = "BtnI"
        Me.BtnI.Size = New System.Drawing.Size(37, 40)
        Me.BtnI.TabIndex = 88
        Me.BtnI.UseVisualStyleBackColor = True
        '
        'BtnU
        '
        Me.BtnU.BackgroundImage = My.Resources.Resources.U
        Me.BtnU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Location = New System.Drawing.Point(303, 211)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(37, 40)
        Me.BtnU.TabIndex = 87
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'BtnY
        '
        Me.BtnY.BackgroundImage = My.Resources.Resources.Y
        Me.BtnY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnY.Location = New System.Drawing.Point(264, 211)
        Me.BtnY.Name = "BtnY"
        Me.BtnY.Size = New System.Drawing.Size(37, 40)
        Me.BtnY.TabIndex = 86
        Me.BtnY.UseVisualStyleBackColor = True
        '
        'BtnT
        '
        Me.BtnT.BackgroundImage = My.Resources.Resources.T
        Me.BtnT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Location = New System.Drawing.Point(225, 211)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(37, 40)
        Me.BtnT.TabIndex = 85
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'BtnR
        '
        Me.BtnR.BackgroundImage = My.Resources.Resources.R
        Me.BtnR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnR.Location = New System.Drawing.Point(186, 211)
        Me.BtnR.Name = "BtnR"
        Me.BtnR.Size = New System.Drawing.Size(37, 40)
        Me.BtnR.TabIndex = 84
        Me.BtnR.UseVisualStyleBackColor = True
        '
        'BtnE
        '
        Me.BtnE.BackgroundImage = My.Resources.Resources.E
        Me.BtnE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnE.Location = New System.Drawing.Point(147, 211)
        Me.BtnE.Name = "BtnE"
        Me.BtnE.Size = New System.Drawing.Size(37, 40)
        Me.BtnE.TabIndex = 83
        Me.BtnE.UseVisualStyleBackColor = True
        '
        'BtnW
        '
        Me.BtnW.BackgroundImage = My.Resources.Resources.W
        Me.BtnW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnW.Location = New System.Drawing.Point(108, 211)
        Me.BtnW.Name = "BtnW"
        Me.BtnW.Size = New System.Drawing.Size(37, 40)
        Me.BtnW.TabIndex = 82
        Me.BtnW.UseVisualStyleBackColor = True
        '
        'BtnQ
        '
        Me.BtnQ.BackgroundImage = My.Resources.Resources.Q
        Me.BtnQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQ.Location = New System.Drawing.Point(69, 211)
        Me.BtnQ.Name = "BtnQ"
        Me.BtnQ.Size = New System.Drawing.Size(37, 40)
        Me.BtnQ.TabIndex = 81
        Me.BtnQ.UseVisualStyleBackColor = True
        '
        'Btn0
        '
        Me.Btn0.BackgroundImage = CType(resources.GetObject("Btn0.BackgroundImage"), System.Drawing.Image)
        Me.Btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn0.Location = New System.Drawing.Point(406, 169)
        Me.Btn0.Name = "Btn0"
        Me.Btn0.Size = New System.Drawing.Size(37, 40)
        Me.Btn0.TabIndex = 80
        Me.Btn0.UseVisualStyleBackColor = True
        '
        'Btn9
        '
        Me.Btn9.BackgroundImage = CType(resources.GetObject("Btn9.BackgroundImage"), System.Drawing.Image)
        Me.Btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn9.Location = New System.Drawing.Point(367, 169)
        Me.Btn9.Name = "Btn9"
        Me.Btn9.Size = New System.Drawing.Size(37, 40)
        Me.Btn9.TabIndex = 79
        Me.Btn9.UseVisualStyleBackColor = True
        '
        'Btn8
        '
        Me.Btn8.BackgroundImage = CType(resources.GetObject("Btn8.BackgroundImage"), System.Drawing.Image)
        Me.Btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn8.Location = New System.Drawing.Point(328, 169)
        Me.Btn8.Name = "Btn8"
        Me.Btn8.Size = New System.Drawing.Size(37, 40)
        Me.Btn8.TabIndex = 78
        Me.Btn8.UseVisualStyleBackColor = True
        '
        'Btn7
        '
        Me.Btn7.BackgroundImage = CType(resources.GetObject("Btn7.BackgroundImage"), System.Drawing.Image)
        Me.Btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7.Location = New System.Drawing.Point(289, 169)
        Me.Btn7.Name = "Btn7"
        Me.Btn7.Size = New System.Drawing.Size(37, 40)
        Me.Btn7.TabIndex = 77
        Me.Btn7.UseVisualStyleBackColor = True
        '
        'Btn6
        '
        Me.Btn6.BackgroundImage = CType(resources.GetObject("Btn6.BackgroundImage"), System.Drawing.Image)
        Me.Btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6.Location = New System.Drawing.Point(250, 169)
        Me.Btn6.Name = "Btn6"
        Me.Btn6.Size = New System.Drawing.Size(37, 40)
        Me.Btn6.TabIndex = 76
        Me.Btn6.UseVisualStyleBackColor = True
        '
        'Btn5
        '
        Me.Btn5.BackgroundImage = CType(resources.GetObject("Btn5.BackgroundImage"), System.Drawing.Image)
        Me.Btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5.Location = New System.Drawing.Point(211, 169)
        Me.Btn5.Name = "Btn5"
        Me.Btn5.Size = New System.Drawing.Size(37, 40)
        Me.Btn5.TabIndex = 75
        Me.Btn5.UseVisualStyleBackColor = True
        '
        'Btn4
        '
        Me.Btn4.BackgroundImage = CType(resources.GetObject("Btn4.BackgroundImage"), System.Drawing.Image)
        Me.Btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4.Location = New System.Drawing.Point(172, 169)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(37, 40)
        Me.Btn4.TabIndex = 74
        Me.Btn4.UseVisualStyleBackColor = True
        '
        'Btn3
        '
        Me.Btn3.BackgroundImage = CType(resources.GetObject("Btn3.BackgroundImage"), System.Drawing.Image)
        Me.Btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3.Location = New System.Drawing.Point(133, 169)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(37, 40)
        Me.Btn3.TabIndex = 73
        Me.Btn3.UseVisualStyleBackColor = True
        '
        'Btn2
        '
        Me.Btn2.BackgroundImage = CType(resources.GetObject("Btn2.BackgroundImage"), System.Drawing.Image)
        Me.Btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2.Location = New System.Drawing.Point(94, 169)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(37, 40)
        Me.Btn2.TabIndex = 72
        Me.Btn2.UseVisualStyleBackColor = True
        '
        'Btn1
        '
        Me.Btn1.BackgroundImage = CType(resources.GetObject("Btn1.BackgroundImage"), System.Drawing.Image)
        Me.Btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1.Location = New System.Drawing.Point(55, 169)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(37, 40)
        Me.Btn1.TabIndex = 71
        Me.Btn1.UseVisualStyleBackColor = True
        '
        'BtnTemp
        '
        Me.BtnTemp.BackgroundImage = CType(resources.GetObject("BtnTemp.BackgroundImage"), System.Drawing.Image)
        Me.BtnTemp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTemp.Location = New System.Drawing.Point(400, 383)
        Me.BtnTemp.Name = "BtnTemp"
        Me.BtnTemp.Size = New System.Drawing.Size(51, 40)
        Me.BtnTemp.TabIndex = 1
        Me.BtnTemp.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._00
        Me.PictureBox1.Location = New System.Drawing.Point(606, 97)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(167, 112)
        Me.PictureBox1.TabIndex = 132
        Me.PictureBox1.TabStop = False
        '
        'ExtensionRowForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.wordDrillBg1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtnTemp)
        Me.Controls.Add(Me.BtnRightAlt)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnRightCtrl)
        Me.Controls.Add(Me.BtnContextMenu)
        Me.Controls.Add(Me.BtnRightWindow)
        Me.Controls.Add(Me.BtnSpace)
        Me.Controls.Add(Me.BtnLeftAlt)
        Me.Controls.Add(Me.BtnLeftWindow)
        Me.Controls.Add(Me.BtnLeftCtrl)
        Me.Controls.Add(Me.BtnRightShift)
        Me.Controls.Add(Me.BtnLeftShift)
        Me.Controls.Add(Me.BtnPipe)
        Me.Controls.Add(Me.BtnBS)
        Me.Controls.Add(Me.BtnPlus)
        Me.Controls.Add(Me.BtnMinus)
        Me.Controls.Add(Me.BtnRightBress)
        Me.Controls.Add(Me.BtnLeftBress)
        Me.Controls.Add(Me.BtnQuot)
        Me.Controls.Add(Me.BtnCaps)
        Me.Controls.Add(Me.BtnTab)
        Me.Controls.Add(Me.BtnTiled)
        Me.Controls.Add(Me.BtnQueMark)
        Me.Controls.Add(Me.BtnGreaterThan)
        Me.Controls.Add(Me.BtnLessThan)
        Me.Controls.Add(Me.BtnM)
        Me.Controls.Add(Me.BtnN)
        Me.Controls.Add(Me.BtnB)
        Me.Controls.Add(Me.BtnV)
        Me.Controls.Add(Me.BtnC)
        Me.Controls.Add(Me.BtnX)
        Me.Controls.Add(Me.BtnZ)
        Me.Controls.Add(Me.BtnColon)
        Me.Controls.Add(Me.BtnL)
        Me.Controls.Add(Me.BtnK)
        Me.Controls.Add(Me.BtnJ)
        Me.Controls.Add(Me.BtnH)
        Me.Controls.Add(Me.BtnG)
        Me.Controls.Add(Me.BtnF)
        Me.Controls.Add(Me.BtnD)
        Me.Controls.Add(Me.BtnS)
        Me.Controls.Add(Me.BtnA)
        Me.Controls.Add(Me.BtnP)
        Me.Controls.Add(Me.BtnO)
        Me.Controls.Add(Me.BtnI)
        Me.Controls.Add(Me.BtnU)
        Me.Controls.Add(Me.BtnY)
        Me.Controls.Add(Me.BtnT)
        Me.Controls.Add(Me.BtnR)
        Me.Controls.Add(Me.BtnE)
        Me.Controls.Add(Me.BtnW)
        Me.Controls.Add(Me.BtnQ)
        Me.Controls.Add(Me.Btn0)
        Me.Controls.Add(Me.Btn9)
        Me.Controls.Add(Me.Btn8)
        Me.Controls.Add(Me.Btn7)
        Me.Controls.Add(Me.Btn6)
        Me.Controls.Add(Me.Btn5)
        Me.Controls.Add(Me.Btn4)
        Me.Controls.Add(Me.Btn3)
        Me.Controls.Add(Me.Btn2)
        Me.Controls.Add(Me.Btn1)
        Me.Controls.Add(Me.RTBoxExerciseText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ExtensionRowForm"
        Me.Text = "Smart Misalio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnRightAlt As System.Windows.Forms.Button
    Friend WithEvents BtnRightCtrl As System.Windows.Forms.Button
    Friend WithEvents BtnContextMenu As System.Windows.Forms.Button
    Friend WithEvents BtnRightWindow As System.Windows.Forms.Button
    Friend WithEvents BtnLeftAlt As System.Windows.Forms.Button
    Friend WithEvents BtnLeftWindow As System.Windows.Forms.Button
    Friend WithEvents BtnLeftCtrl As System.Windows.Forms.Button
    Friend WithEvents BtnRightShift As System.Windows.Forms.Button
    Friend WithEvents BtnLeftShift As System.Windows.Forms.Button
    Friend WithEvents BtnCaps As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
