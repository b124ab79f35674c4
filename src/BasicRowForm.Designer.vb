<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BasicRowForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BasicRowForm))
        Me.BtnClose = New System.Windows.Forms.Button
        Me.BtnTemp = New System.Windows.Forms.Button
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
        Me.HandsPicture = New System.Windows.Forms.PictureBox
        Me.ProgressGraph = New System.Windows.Forms.PictureBox
        Me.LblTimeUsed = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.InstitueLogo = New System.Windows.Forms.PictureBox
        Me.BtnNext = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.WelneZoLogo = New System.Windows.Forms.PictureBox
        Me.RTBoxExerciseText = New AxRichTextLib.AxRichTextBox
        CType(Me.HandsPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTBoxExerciseText, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BtnClose.TabIndex = 201
        Me.BtnClose.UseVisualStyleBackColor = True
        Me.BtnClose.Visible = False
        '
        'BtnTemp
        '
        Me.BtnTemp.BackgroundImage = CType(resources.GetObject("BtnTemp.BackgroundImage"), System.Drawing.Image)
        Me.BtnTemp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTemp.Location = New System.Drawing.Point(880, 495)
        Me.BtnTemp.Name = "BtnTemp"
        Me.BtnTemp.Size = New System.Drawing.Size(51, 55)
        Me.BtnTemp.TabIndex = 136
        Me.BtnTemp.UseVisualStyleBackColor = True
        '
        'BtnRightAlt
        '
        Me.BtnRightAlt.BackgroundImage = CType(resources.GetObject("BtnRightAlt.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightAlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightAlt.Location = New System.Drawing.Point(638, 424)
        Me.BtnRightAlt.Name = "BtnRightAlt"
        Me.BtnRightAlt.Size = New System.Drawing.Size(60, 55)
        Me.BtnRightAlt.TabIndex = 197
        Me.BtnRightAlt.UseVisualStyleBackColor = True
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = CType(resources.GetObject("BtnEnter.BackgroundImage"), System.Drawing.Image)
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnter.Location = New System.Drawing.Point(769, 316)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(105, 51)
        Me.BtnEnter.TabIndex = 196
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'BtnRightCtrl
        '
        Me.BtnRightCtrl.BackgroundImage = CType(resources.GetObject("BtnRightCtrl.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightCtrl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightCtrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightCtrl.Location = New System.Drawing.Point(818, 424)
        Me.BtnRightCtrl.Name = "BtnRightCtrl"
        Me.BtnRightCtrl.Size = New System.Drawing.Size(57, 55)
        Me.BtnRightCtrl.TabIndex = 195
        Me.BtnRightCtrl.UseVisualStyleBackColor = True
        '
        'BtnContextMenu
        '
        Me.BtnContextMenu.BackgroundImage = CType(resources.GetObject("BtnContextMenu.BackgroundImage"), System.Drawing.Image)
        Me.BtnContextMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnContextMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnContextMenu.Location = New System.Drawing.Point(760, 424)
        Me.BtnContextMenu.Name = "BtnContextMenu"
        Me.BtnContextMenu.Size = New System.Drawing.Size(55, 55)
        Me.BtnContextMenu.TabIndex = 194
        Me.BtnContextMenu.UseVisualStyleBackColor = True
        '
        'BtnRightWindow
        '
        Me.BtnRightWindow.BackgroundImage = CType(resources.GetObject("BtnRightWindow.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightWindow.Location = New System.Drawing.Point(701, 424)
        Me.BtnRightWindow.Name = "BtnRightWindow"
        Me.BtnRightWindow.Size = New System.Drawing.Size(56, 55)
        Me.BtnRightWindow.TabIndex = 193
        Me.BtnRightWindow.UseVisualStyleBackColor = True
        '
        'BtnSpace
        '
        Me.BtnSpace.BackgroundImage = CType(resources.GetObject("BtnSpace.BackgroundImage"), System.Drawing.Image)
        Me.BtnSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSpace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSpace.Location = New System.Drawing.Point(278, 424)
        Me.BtnSpace.Name = "BtnSpace"
        Me.BtnSpace.Size = New System.Drawing.Size(357, 55)
        Me.BtnSpace.TabIndex = 192
        Me.BtnSpace.UseVisualStyleBackColor = True
        '
        'BtnLeftAlt
        '
        Me.BtnLeftAlt.BackgroundImage = CType(resources.GetObject("BtnLeftAlt.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftAlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftAlt.Location = New System.Drawing.Point(216, 424)
        Me.BtnLeftAlt.Name = "BtnLeftAlt"
        Me.BtnLeftAlt.Size = New System.Drawing.Size(59, 55)
        Me.BtnLeftAlt.TabIndex = 191
        Me.BtnLeftAlt.UseVisualStyleBackColor = True
        '
        'BtnLeftWindow
        '
        Me.BtnLeftWindow.BackgroundImage = CType(resources.GetObject("BtnLeftWindow.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftWindow.Location = New System.Drawing.Point(153, 424)
        Me.BtnLeftWindow.Name = "BtnLeftWindow"
        Me.BtnLeftWindow.Size = New System.Drawing.Size(60, 55)
        Me.BtnLeftWindow.TabIndex = 190
        Me.BtnLeftWindow.UseVisualStyleBackColor = True
        '
        'BtnLeftCtrl
        '
        Me.BtnLeftCtrl.BackgroundImage = CType(resources.GetObject("BtnLeftCtrl.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftCtrl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftCtrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftCtrl.Location = New System.Drawing.Point(92, 424)
        Me.BtnLeftCtrl.Name = "BtnLeftCtrl"
        Me.BtnLeftCtrl.Size = New System.Drawing.Size(58, 55)
        Me.BtnLeftCtrl.TabIndex = 189
        Me.BtnLeftCtrl.UseVisualStyleBackColor = True
        '
        'BtnRightShift
        '
        Me.BtnRightShift.BackgroundImage = CType(resources.GetObject("BtnRightShift.BackgroundImage"), System.Drawing.Image)
        Me.BtnRightShift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightShift.Location = New System.Drawing.Point(737, 370)
        Me.BtnRightShift.Name = "BtnRightShift"
        Me.BtnRightShift.Size = New System.Drawing.Size(137, 51)
        Me.BtnRightShift.TabIndex = 188
        Me.BtnRightShift.UseVisualStyleBackColor = True
        '
        'BtnLeftShift
        '
        Me.BtnLeftShift.BackgroundImage = CType(resources.GetObject("BtnLeftShift.BackgroundImage"), System.Drawing.Image)
        Me.BtnLeftShift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftShift.Location = New System.Drawing.Point(93, 370)
        Me.BtnLeftShift.Name = "BtnLeftShift"
        Me.BtnLeftShift.Size = New System.Drawing.Size(91, 51)
        Me.BtnLeftShift.TabIndex = 187
        Me.BtnLeftShift.UseVisualStyleBackColor = True
        '
        'BtnPipe
        '
        Me.BtnPipe.BackgroundImage = CType(resources.GetObject("BtnPipe.BackgroundImage"), System.Drawing.Image)
        Me.BtnPipe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPipe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPipe.Location = New System.Drawing.Point(823, 262)
        Me.BtnPipe.Name = "BtnPipe"
        Me.BtnPipe.Size = New System.Drawing.Size(52, 51)
        Me.BtnPipe.TabIndex = 186
        Me.BtnPipe.UseVisualStyleBackColor = True
        '
        'BtnBS
        '
        Me.BtnBS.BackgroundImage = CType(resources.GetObject("BtnBS.BackgroundImage"), System.Drawing.Image)
        Me.BtnBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBS.Location = New System.Drawing.Point(809, 208)
        Me.BtnBS.Name = "BtnBS"
        Me.BtnBS.Size = New System.Drawing.Size(65, 51)
        Me.BtnBS.TabIndex = 185
        Me.BtnBS.UseVisualStyleBackColor = True
        '
        'BtnPlus
        '
        Me.BtnPlus.BackgroundImage = CType(resources.GetObject("BtnPlus.BackgroundImage"), System.Drawing.Image)
        Me.BtnPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPlus.Location = New System.Drawing.Point(754, 208)
        Me.BtnPlus.Name = "BtnPlus"
        Me.BtnPlus.Size = New System.Drawing.Size(51, 51)
        Me.BtnPlus.TabIndex = 184
        Me.BtnPlus.UseVisualStyleBackColor = True
        '
        'BtnMinus
        '
        Me.BtnMinus.BackgroundImage = CType(resources.GetObject("BtnMinus.BackgroundImage"), System.Drawing.Image)
        Me.BtnMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinus.Location = New System.Drawing.Point(699, 208)
        Me.BtnMinus.Name = "BtnMinus"
        Me.BtnMinus.Size = New System.Drawing.Size(51, 51)
        Me.BtnMinus.TabIndex = 183
        Me.BtnMinus.UseVisualStyleBackColor = True
        '
        'BtnRightBress
        '
        Me.BtnRightBress.BackgroundImage = My.Resources.Resources.RightBress
        Me.BtnRightBress.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightBress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightBress.Location = New System.Drawing.Point(768, 262)
        Me.BtnRightBress.Name = "BtnRightBress"
        Me.BtnRightBress.Size = New System.Drawing.Size(52, 51)
        Me.BtnRightBress.TabIndex = 182
        Me.BtnRightBress.UseVisualStyleBackColor = True
        '
        'BtnLeftBress
        '
        Me.BtnLeftBress.BackgroundImage = My.Resources.Resources.LeftBress
        Me.BtnLeftBress.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftBress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftBress.Location = New System.Drawing.Point(713, 262)
        Me.BtnLeftBress.Name = "BtnLeftBress"
        Me.BtnLeftBress.Size = New System.Drawing.Size(52, 51)
        Me.BtnLeftBress.TabIndex = 181
        Me.BtnLeftBress.UseVisualStyleBackColor = True
        '
        'BtnQuot
        '
        Me.BtnQuot.BackgroundImage = My.Resources.Resources.Quot
        Me.BtnQuot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQuot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQuot.Location = New System.Drawing.Point(714, 316)
        Me.BtnQuot.Name = "BtnQuot"
        Me.BtnQuot.Size = New System.Drawing.Size(52, 51)
        Me.BtnQuot.TabIndex = 180
        Me.BtnQuot.UseVisualStyleBackColor = True
        '
        'BtnCaps
        '
        Me.BtnCaps.BackgroundImage = CType(resources.GetObject("BtnCaps.BackgroundImage"), System.Drawing.Image)
        Me.BtnCaps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCaps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCaps.Location = New System.Drawing.Point(93, 316)
        Me.BtnCaps.Name = "BtnCaps"
        Me.BtnCaps.Size = New System.Drawing.Size(68, 51)
        Me.BtnCaps.TabIndex = 179
        Me.BtnCaps.UseVisualStyleBackColor = True
        '
        'BtnTab
        '
        Me.BtnTab.BackgroundImage = CType(resources.GetObject("BtnTab.BackgroundImage"), System.Drawing.Image)
        Me.BtnTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTab.Location = New System.Drawing.Point(94, 262)
        Me.BtnTab.Name = "BtnTab"
        Me.BtnTab.Size = New System.Drawing.Size(66, 51)
        Me.BtnTab.TabIndex = 178
        Me.BtnTab.UseVisualStyleBackColor = True
        '
        'BtnTiled
        '
        Me.BtnTiled.BackgroundImage = CType(resources.GetObject("BtnTiled.BackgroundImage"), System.Drawing.Image)
        Me.BtnTiled.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTiled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTiled.Location = New System.Drawing.Point(94, 208)
        Me.BtnTiled.Name = "BtnTiled"
        Me.BtnTiled.Size = New System.Drawing.Size(51, 51)
        Me.BtnTiled.TabIndex = 177
        Me.BtnTiled.UseVisualStyleBackColor = True
        '
        'BtnQueMark
        '
        Me.BtnQueMark.BackgroundImage = My.Resources.Resources.QueMark
        Me.BtnQueMark.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQueMark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQueMark.Location = New System.Drawing.Point(682, 370)
        Me.BtnQueMark.Name = "BtnQueMark"
        Me.BtnQueMark.Size = New System.Drawing.Size(52, 51)
        Me.BtnQueMark.TabIndex = 176
        Me.BtnQueMark.UseVisualStyleBackColor = True
        '
        'BtnGreaterThan
        '
        Me.BtnGreaterThan.BackgroundImage = My.Resources.Resources.GraterThan
        Me.BtnGreaterThan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGreaterThan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGreaterThan.Location = New System.Drawing.Point(627, 370)
        Me.BtnGreaterThan.Name = "BtnGreaterThan"
        Me.BtnGreaterThan.Size = New System.Drawing.Size(52, 51)
        Me.BtnGreaterThan.TabIndex = 175
        Me.BtnGreaterThan.UseVisualStyleBackColor = True
        '
        'BtnLessThan
        '
        Me.BtnLessThan.BackgroundImage = My.Resources.Resources.LessThan
        Me.BtnLessThan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLessThan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLessThan.Location = New System.Drawing.Point(572, 370)
        Me.BtnLessThan.Name = "BtnLessThan"
        Me.BtnLessThan.Size = New System.Drawing.Size(52, 51)
        Me.BtnLessThan.TabIndex = 174
        Me.BtnLessThan.UseVisualStyleBackColor = True
        '
        'BtnM
        '
        Me.BtnM.BackgroundImage = My.Resources.Resources.M
        Me.BtnM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnM.Location = New System.Drawing.Point(517, 370)
        Me.BtnM.Name = "BtnM"
        Me.BtnM.Size = New System.Drawing.Size(52, 51)
        Me.BtnM.TabIndex = 173
        Me.BtnM.UseVisualStyleBackColor = True
        '
        'BtnN
        '
        Me.BtnN.BackgroundImage = My.Resources.Resources.N
        Me.BtnN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnN.Location = New System.Drawing.Point(462, 370)
        Me.BtnN.Name = "BtnN"
        Me.BtnN.Size = New System.Drawing.Size(52, 51)
        Me.BtnN.TabIndex = 172
        Me.BtnN.UseVisualStyleBackColor = True
        '
        'BtnB
        '
        Me.BtnB.BackgroundImage = My.Resources.Resources.B
        Me.BtnB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Location = New System.Drawing.Point(407, 370)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(52, 51)
        Me.BtnB.TabIndex = 171
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'BtnV
        '
        Me.BtnV.BackgroundImage = My.Resources.Resources.V
        Me.BtnV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnV.Location = New System.Drawing.Point(352, 370)
        Me.BtnV.Name = "BtnV"
        Me.BtnV.Size = New System.Drawing.Size(52, 51)
        Me.BtnV.TabIndex = 170
        Me.BtnV.UseVisualStyleBackColor = True
        '
        'BtnC
        '
        Me.BtnC.BackgroundImage = My.Resources.Resources.C
        Me.BtnC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Location = New System.Drawing.Point(297, 370)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(52, 51)
        Me.BtnC.TabIndex = 169
        Me.BtnC.UseVisualStyleBackColor = True
        '
        'BtnX
        '
        Me.BtnX.BackgroundImage = My.Resources.Resources.X
        Me.BtnX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnX.Location = New System.Drawing.Point(242, 370)
        Me.BtnX.Name = "BtnX"
        Me.BtnX.Size = New System.Drawing.Size(52, 51)
        Me.BtnX.TabIndex = 168
        Me.BtnX.UseVisualStyleBackColor = True
        '
        'BtnZ
        '
        Me.BtnZ.BackgroundImage = My.Resources.Resources.Z
        Me.BtnZ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZ.Location = New System.Drawing.Point(187, 370)
        Me.BtnZ.Name = "BtnZ"
        Me.BtnZ.Size = New System.Drawing.Size(52, 51)
        Me.BtnZ.TabIndex = 167
        Me.BtnZ.UseVisualStyleBackColor = True
        '
        'BtnColon
        '
        Me.BtnColon.BackgroundImage = My.Resources.Resources.Colon
        Me.BtnColon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnColon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnColon.Location = New System.Drawing.Point(659, 316)
        Me.BtnColon.Name = "BtnColon"
        Me.BtnColon.Size = New System.Drawing.Size(52, 51)
        Me.BtnColon.TabIndex = 166
        Me.BtnColon.UseVisualStyleBackColor = True
        '
        'BtnL
        '
        Me.BtnL.BackgroundImage = My.Resources.Resources.L
        Me.BtnL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnL.Location = New System.Drawing.Point(603, 316)
        Me.BtnL.Name = "BtnL"
        Me.BtnL.Size = New System.Drawing.Size(52, 51)
        Me.BtnL.TabIndex = 165
        Me.BtnL.UseVisualStyleBackColor = True
        '
        'BtnK
        '
        Me.BtnK.BackgroundImage = My.Resources.Resources.K
        Me.BtnK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Location = New System.Drawing.Point(548, 316)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(52, 51)
        Me.BtnK.TabIndex = 164
        Me.BtnK.UseVisualStyleBackColor = True
        '
        'BtnJ
        '
        Me.BtnJ.BackgroundImage = My.Resources.Resources.J
        Me.BtnJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJ.Location = New System.Drawing.Point(493, 316)
        Me.BtnJ.Name = "BtnJ"
        Me.BtnJ.Size = New System.Drawing.Size(52, 51)
        Me.BtnJ.TabIndex = 163
        Me.BtnJ.UseVisualStyleBackColor = True
        '
        'BtnH
        '
        Me.BtnH.BackgroundImage = My.Resources.Resources.H
        Me.BtnH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Location = New System.Drawing.Point(438, 316)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(52, 51)
        Me.BtnH.TabIndex = 162
        Me.BtnH.UseVisualStyleBackColor = True
        '
        'BtnG
        '
        Me.BtnG.BackgroundImage = My.Resources.Resources.G
        Me.BtnG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnG.Location = New System.Drawing.Point(383, 316)
        Me.BtnG.Name = "BtnG"
        Me.BtnG.Size = New System.Drawing.Size(52, 51)
        Me.BtnG.TabIndex = 161
        Me.BtnG.UseVisualStyleBackColor = True
        '
        'BtnF
        '
        Me.BtnF.BackgroundImage = My.Resources.Resources.F
        Me.BtnF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnF.Location = New System.Drawing.Point(328, 316)
        Me.BtnF.Name = "BtnF"
        Me.BtnF.Size = New System.Drawing.Size(52, 51)
        Me.BtnF.TabIndex = 160
        Me.BtnF.UseVisualStyleBackColor = True
        '
        'BtnD
        '
        Me.BtnD.BackgroundImage = My.Resources.Resources.D
        Me.BtnD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnD.Location = New System.Drawing.Point(273, 316)
        Me.BtnD.Name = "BtnD"
        Me.BtnD.Size = New System.Drawing.Size(52, 51)
        Me.BtnD.TabIndex = 159
        Me.BtnD.UseVisualStyleBackColor = True
        '
        'BtnS
        '
        Me.BtnS.BackgroundImage = My.Resources.Resources.S
        Me.BtnS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnS.Location = New System.Drawing.Point(218, 316)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(52, 51)
        Me.BtnS.TabIndex = 158
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'BtnA
        '
        Me.BtnA.BackgroundImage = My.Resources.Resources.A
        Me.BtnA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnA.Location = New System.Drawing.Point(164, 316)
        Me.BtnA.Name = "BtnA"
        Me.BtnA.Size = New System.Drawing.Size(52, 51)
        Me.BtnA.TabIndex = 157
        Me.BtnA.UseVisualStyleBackColor = True
        '
        'BtnP
        '
        Me.BtnP.BackgroundImage = My.Resources.Resources.P
        Me.BtnP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnP.Location = New System.Drawing.Point(658, 262)
        Me.BtnP.Name = "BtnP"
        Me.BtnP.Size = New System.Drawing.Size(52, 51)
        Me.BtnP.TabIndex = 156
        Me.BtnP.UseVisualStyleBackColor = True
        '
        'BtnO
        '
        Me.BtnO.BackgroundImage = My.Resources.Resources.O
        Me.BtnO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnO.Location = New System.Drawing.Point(603, 262)
        Me.BtnO.Name = "BtnO"
        Me.BtnO.Size = New System.Drawing.Size(52, 51)
        Me.BtnO.TabIndex = 155
        Me.BtnO.UseVisualStyleBackColor = True
        '
        'BtnI
        '
        Me.BtnI.BackgroundImage = My.Resources.Resources.I
        Me.BtnI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnI.Location = New System.Drawing.Point(548, 262)
        Me.BtnI.Name = "BtnI"
        Me.BtnI.Size = New System.Drawing.Size(52, 51)
        Me.BtnI.TabIndex = 154
        Me.BtnI.UseVisualStyleBackColor = True
        '
        'BtnU
        '
        Me.BtnU.BackgroundImage = My.Resources.Resources.U
        Me.BtnU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Location = New System.Drawing.Point(493, 262)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(52, 51)
        Me.BtnU.TabIndex = 153
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'BtnY
        '
        Me.BtnY.BackgroundImage = My.Resources.Resources.Y
        Me.BtnY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnY.Location = New System.Drawing.Point(438, 262)
        Me.BtnY.Name = "BtnY"
        Me.BtnY.Size = New System.Drawing.Size(52, 51)
        Me.BtnY.TabIndex = 152
        Me.BtnY.UseVisualStyleBackColor = True
        '
        'BtnT
        '
        Me.BtnT.BackgroundImage = My.Resources.Resources.T
        Me.BtnT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Location = New System.Drawing.Point(383, 262)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(52, 51)
        Me.BtnT.TabIndex = 151
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'BtnR
        '
        Me.BtnR.BackgroundImage = My.Resources.Resources.R
        Me.BtnR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnR.Location = New System.Drawing.Point(328, 262)
        Me.BtnR.Name = "BtnR"
        Me.BtnR.Size = New System.Drawing.Size(52, 51)
        Me.BtnR.TabIndex = 150
        Me.BtnR.UseVisualStyleBackColor = True
        '
        'BtnE
        '
        Me.BtnE.BackgroundImage = My.Resources.Resources.E
        Me.BtnE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnE.Location = New System.Drawing.Point(273, 262)
        Me.BtnE.Name = "BtnE"
        Me.BtnE.Size = New System.Drawing.Size(52, 51)
        Me.BtnE.TabIndex = 149
        Me.BtnE.UseVisualStyleBackColor = True
        '
        'BtnW
        '
        Me.BtnW.BackgroundImage = My.Resources.Resources.W
        Me.BtnW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnW.Location = New System.Drawing.Point(218, 262)
        Me.BtnW.Name = "BtnW"
        Me.BtnW.Size = New System.Drawing.Size(52, 51)
        Me.BtnW.TabIndex = 148
        Me.BtnW.UseVisualStyleBackColor = True
        '
        'BtnQ
        '
        Me.BtnQ.BackgroundImage = My.Resources.Resources.Q
        Me.BtnQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQ.Location = New System.Drawing.Point(163, 262)
        Me.BtnQ.Name = "BtnQ"
        Me.BtnQ.Size = New System.Drawing.Size(52, 51)
        Me.BtnQ.TabIndex = 147
        Me.BtnQ.UseVisualStyleBackColor = True
        '
        'Btn0
        '
        Me.Btn0.BackgroundImage = CType(resources.GetObject("Btn0.BackgroundImage"), System.Drawing.Image)
        Me.Btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn0.Location = New System.Drawing.Point(644, 208)
        Me.Btn0.Name = "Btn0"
        Me.Btn0.Size = New System.Drawing.Size(51, 51)
        Me.Btn0.TabIndex = 146
        Me.Btn0.UseVisualStyleBackColor = True
        '
        'Btn9
        '
        Me.Btn9.BackgroundImage = CType(resources.GetObject("Btn9.BackgroundImage"), System.Drawing.Image)
        Me.Btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn9.Location = New System.Drawing.Point(589, 208)
        Me.Btn9.Name = "Btn9"
        Me.Btn9.Size = New System.Drawing.Size(51, 51)
        Me.Btn9.TabIndex = 145
        Me.Btn9.UseVisualStyleBackColor = True
        '
        'Btn8
        '
        Me.Btn8.BackgroundImage = CType(resources.GetObject("Btn8.BackgroundImage"), System.Drawing.Image)
        Me.Btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn8.Location = New System.Drawing.Point(534, 208)
        Me.Btn8.Name = "Btn8"
        Me.Btn8.Size = New System.Drawing.Size(51, 51)
        Me.Btn8.TabIndex = 144
        Me.Btn8.UseVisualStyleBackColor = True
        '
        'Btn7
        '
        Me.Btn7.BackgroundImage = CType(resources.GetObject("Btn7.BackgroundImage"), System.Drawing.Image)
        Me.Btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7.Location = New System.Drawing.Point(479, 208)
        Me.Btn7.Name = "Btn7"
        Me.Btn7.Size = New System.Drawing.Size(51, 51)
        Me.Btn7.TabIndex = 143
        Me.Btn7.UseVisualStyleBackColor = True
        '
        'Btn6
        '
        Me.Btn6.BackgroundImage = CType(resources.GetObject("Btn6.BackgroundImage"), System.Drawing.Image)
        Me.Btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6.Location = New System.Drawing.Point(424, 208)
        Me.Btn6.Name = "Btn6"
        Me.Btn6.Size = New System.Drawing.Size(51, 51)
        Me.Btn6.TabIndex = 142
        Me.Btn6.UseVisualStyleBackColor = True
        '
        'Btn5
        '
        Me.Btn5.BackgroundImage = CType(resources.GetObject("Btn5.BackgroundImage"), System.Drawing.Image)
        Me.Btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5.Location = New System.Drawing.Point(369, 208)
        Me.Btn5.Name = "Btn5"
        Me.Btn5.Size = New System.Drawing.Size(51, 51)
        Me.Btn5.TabIndex = 141
        Me.Btn5.UseVisualStyleBackColor = True
        '
        'Btn4
        '
        Me.Btn4.BackgroundImage = CType(resources.GetObject("Btn4.BackgroundImage"), System.Drawing.Image)
        Me.Btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4.Location = New System.Drawing.Point(314, 208)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(51, 51)
        Me.Btn4.TabIndex = 140
        Me.Btn4.UseVisualStyleBackColor = True
        '
        'Btn3
        '
        Me.Btn3.BackgroundImage = CType(resources.GetObject("Btn3.BackgroundImage"), System.Drawing.Image)
        Me.Btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3.Location = New System.Drawing.Point(259, 208)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(51, 51)
        Me.Btn3.TabIndex = 139
        Me.Btn3.UseVisualStyleBackColor = True
        '
        'Btn2
        '
        Me.Btn2.BackgroundImage = CType(resources.GetObject("Btn2.BackgroundImage"), System.Drawing.Image)
        Me.Btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2.Location = New System.Drawing.Point(204, 208)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(51, 51)
        Me.Btn2.TabIndex = 138
        Me.Btn2.UseVisualStyleBackColor = True
        '
        'Btn1
        '
        Me.Btn1.BackgroundImage = CType(resources.GetObject("Btn1.BackgroundImage"), System.Drawing.Image)
        Me.Btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1.Location = New System.Drawing.Point(149, 208)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(51, 51)
        Me.Btn1.TabIndex = 137
        Me.Btn1.UseVisualStyleBackColor = True
        '
        'HandsPicture
        '
        Me.HandsPicture.BackgroundImage = My.Resources.Resources.L0FingerIndigator
        Me.HandsPicture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HandsPicture.Location = New System.Drawing.Point(182, 506)
        Me.HandsPicture.Name = "HandsPicture"
        Me.HandsPicture.Size = New System.Drawing.Size(616, 263)
        Me.HandsPicture.TabIndex = 202
        Me.HandsPicture.TabStop = False
        Me.HandsPicture.Visible = False
        '
        'ProgressGraph
        '
        Me.ProgressGraph.Image = My.Resources.Resources._00
        Me.ProgressGraph.Location = New System.Drawing.Point(1070, 299)
        Me.ProgressGraph.Name = "ProgressGraph"
        Me.ProgressGraph.Size = New System.Drawing.Size(167, 112)
        Me.ProgressGraph.TabIndex = 203
        Me.ProgressGraph.TabStop = False
        Me.ProgressGraph.Visible = False
        '
        'LblTimeUsed
        '
        Me.LblTimeUsed.AutoSize = True
        Me.LblTimeUsed.BackColor = System.Drawing.Color.Transparent
        Me.LblTimeUsed.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeUsed.ForeColor = System.Drawing.Color.Navy
        Me.LblTimeUsed.Location = New System.Drawing.Point(1050, 166)
        Me.LblTimeUsed.Name = "LblTimeUsed"
        Me.LblTimeUsed.Size = New System.Drawing.Size(84, 23)
        Me.LblTimeUsed.TabIndex = 207
        Me.LblTimeUsed.Text = "00:00:00"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'InstitueLogo
        '
        Me.InstitueLogo.Image = My.Resources.Resources.InstituteLogo
        Me.InstitueLogo.Location = New System.Drawing.Point(1096, 39)
        Me.InstitueLogo.Name = "InstitueLogo"
        Me.InstitueLogo.Size = New System.Drawing.Size(171, 61)
        Me.InstitueLogo.TabIndex = 268
        Me.InstitueLogo.TabStop = False
        Me.InstitueLogo.Visible = False
        '
        'BtnNext
        '
        Me.BtnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNext.Location = New System.Drawing.Point(998, 660)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(194, 46)
        Me.BtnNext.TabIndex = 266
        Me.BtnNext.Text = "Next"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(998, 711)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(194, 42)
        Me.BtnCancel.TabIndex = 267
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'WelneZoLogo
        '
        Me.WelneZoLogo.Image = My.Resources.Resources.WelneZo
        Me.WelneZoLogo.Location = New System.Drawing.Point(1031, 456)
        Me.WelneZoLogo.Name = "WelneZoLogo"
        Me.WelneZoLogo.Size = New System.Drawing.Size(171, 61)
        Me.WelneZoLogo.TabIndex = 265
        Me.WelneZoLogo.TabStop = False
        '
        'RTBoxExerciseText
        '
        Me.RTBoxExerciseText.Location = New System.Drawing.Point(93, 124)
        Me.RTBoxExerciseText.Name = "RTBoxExerciseText"
        Me.RTBoxExerciseText.OcxState = CType(resources.GetObject("RTBoxExerciseText.OcxState"), System.Windows.Forms.AxHost.State)
        Me.RTBoxExerciseText.Size = New System.Drawing.Size(782, 64)
        Me.RTBoxExerciseText.TabIndex = 269
        '
        'BasicRowForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BasicRowBG1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(1270, 770)
        Me.Controls.Add(Me.RTBoxExerciseText)
        Me.Controls.Add(Me.InstitueLogo)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.WelneZoLogo)
        Me.Controls.Add(Me.LblTimeUsed)
        Me.Controls.Add(Me.ProgressGraph)
        Me.Controls.Add(Me.BtnClose)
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
        Me.Controls.Add(Me.HandsPicture)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BasicRowForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "BasicRowForm"
        CType(Me.HandsPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstitueLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelneZoLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTBoxExerciseText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnTemp As System.Windows.Forms.Button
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
End Class
