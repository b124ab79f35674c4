<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageCollectionForm2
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
        Me.BtnRightAltR = New System.Windows.Forms.Button
        Me.BtnEnterR = New System.Windows.Forms.Button
        Me.BtnRightCtrlR = New System.Windows.Forms.Button
        Me.BtnContextMenuR = New System.Windows.Forms.Button
        Me.BtnRightWindowR = New System.Windows.Forms.Button
        Me.BtnSpaceR = New System.Windows.Forms.Button
        Me.BtnLeftAltR = New System.Windows.Forms.Button
        Me.BtnLeftWindowR = New System.Windows.Forms.Button
        Me.BtnLeftCtrlR = New System.Windows.Forms.Button
        Me.BtnRightShiftR = New System.Windows.Forms.Button
        Me.BtnLeftShiftR = New System.Windows.Forms.Button
        Me.BtnPipeR = New System.Windows.Forms.Button
        Me.BtnBSR = New System.Windows.Forms.Button
        Me.BtnPlusR = New System.Windows.Forms.Button
        Me.BtnMinusR = New System.Windows.Forms.Button
        Me.BtnRightBressR = New System.Windows.Forms.Button
        Me.BtnLeftBressR = New System.Windows.Forms.Button
        Me.BtnQuotR = New System.Windows.Forms.Button
        Me.BtnCapsR = New System.Windows.Forms.Button
        Me.BtnTabR = New System.Windows.Forms.Button
        Me.BtnTiledR = New System.Windows.Forms.Button
        Me.BtnQueMarkR = New System.Windows.Forms.Button
        Me.BtnGreaterThanR = New System.Windows.Forms.Button
        Me.BtnLessThanR = New System.Windows.Forms.Button
        Me.BtnMR = New System.Windows.Forms.Button
        Me.BtnNR = New System.Windows.Forms.Button
        Me.BtnBR = New System.Windows.Forms.Button
        Me.BtnVR = New System.Windows.Forms.Button
        Me.BtnCR = New System.Windows.Forms.Button
        Me.BtnXR = New System.Windows.Forms.Button
        Me.BtnZR = New System.Windows.Forms.Button
        Me.BtnColonR = New System.Windows.Forms.Button
        Me.BtnLR = New System.Windows.Forms.Button
        Me.BtnKR = New System.Windows.Forms.Button
        Me.BtnJR = New System.Windows.Forms.Button
        Me.BtnHR = New System.Windows.Forms.Button
        Me.BtnGR = New System.Windows.Forms.Button
        Me.BtnFR = New System.Windows.Forms.Button
        Me.BtnDR = New System.Windows.Forms.Button
        Me.BtnSR = New System.Windows.Forms.Button
        Me.BtnAR = New System.Windows.Forms.Button
        Me.BtnPR = New System.Windows.Forms.Button
        Me.BtnOR = New System.Windows.Forms.Button
        Me.BtnIR = New System.Windows.Forms.Button
        Me.BtnUR = New System.Windows.Forms.Button
        Me.BtnYR = New System.Windows.Forms.Button
        Me.BtnTR = New System.Windows.Forms.Button
        Me.BtnRR = New System.Windows.Forms.Button
        Me.BtnER = New System.Windows.Forms.Button
        Me.BtnWR = New System.Windows.Forms.Button
        Me.BtnQR = New System.Windows.Forms.Button
        Me.Btn0R = New System.Windows.Forms.Button
        Me.Btn9R = New System.Windows.Forms.Button
        Me.Btn8R = New System.Windows.Forms.Button
        Me.Btn7R = New System.Windows.Forms.Button
        Me.Btn6R = New System.Windows.Forms.Button
        Me.Btn5R = New System.Windows.Forms.Button
        Me.Btn4R = New System.Windows.Forms.Button
        Me.Btn3R = New System.Windows.Forms.Button
        Me.Btn2R = New System.Windows.Forms.Button
        Me.Btn1R = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'BtnRightAltR
        '
        Me.BtnRightAltR.BackgroundImage = My.Resources.Resources.RightAltR
        Me.BtnRightAltR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightAltR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightAltR.Location = New System.Drawing.Point(398, 176)
        Me.BtnRightAltR.Name = "BtnRightAltR"
        Me.BtnRightAltR.Size = New System.Drawing.Size(45, 40)
        Me.BtnRightAltR.TabIndex = 70
        Me.BtnRightAltR.UseVisualStyleBackColor = True
        '
        'BtnEnterR
        '
        Me.BtnEnterR.BackgroundImage = My.Resources.Resources.EnterR
        Me.BtnEnterR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnterR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnterR.Location = New System.Drawing.Point(498, 92)
        Me.BtnEnterR.Name = "BtnEnterR"
        Me.BtnEnterR.Size = New System.Drawing.Size(74, 40)
        Me.BtnEnterR.TabIndex = 60
        Me.BtnEnterR.UseVisualStyleBackColor = True
        '
        'BtnRightCtrlR
        '
        Me.BtnRightCtrlR.BackgroundImage = My.Resources.Resources.RightCtrlR
        Me.BtnRightCtrlR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightCtrlR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightCtrlR.Location = New System.Drawing.Point(530, 176)
        Me.BtnRightCtrlR.Name = "BtnRightCtrlR"
        Me.BtnRightCtrlR.Size = New System.Drawing.Size(42, 40)
        Me.BtnRightCtrlR.TabIndex = 59
        Me.BtnRightCtrlR.UseVisualStyleBackColor = True
        '
        'BtnContextMenuR
        '
        Me.BtnContextMenuR.BackgroundImage = My.Resources.Resources.Content
        Me.BtnContextMenuR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnContextMenuR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnContextMenuR.Location = New System.Drawing.Point(488, 176)
        Me.BtnContextMenuR.Name = "BtnContextMenuR"
        Me.BtnContextMenuR.Size = New System.Drawing.Size(40, 40)
        Me.BtnContextMenuR.TabIndex = 58
        Me.BtnContextMenuR.UseVisualStyleBackColor = True
        '
        'BtnRightWindowR
        '
        Me.BtnRightWindowR.BackgroundImage = My.Resources.Resources.Window
        Me.BtnRightWindowR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightWindowR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightWindowR.Location = New System.Drawing.Point(445, 176)
        Me.BtnRightWindowR.Name = "BtnRightWindowR"
        Me.BtnRightWindowR.Size = New System.Drawing.Size(41, 40)
        Me.BtnRightWindowR.TabIndex = 57
        Me.BtnRightWindowR.UseVisualStyleBackColor = True
        '
        'BtnSpaceR
        '
        Me.BtnSpaceR.BackgroundImage = My.Resources.Resources.SpaceBarR
        Me.BtnSpaceR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSpaceR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSpaceR.Location = New System.Drawing.Point(151, 176)
        Me.BtnSpaceR.Name = "BtnSpaceR"
        Me.BtnSpaceR.Size = New System.Drawing.Size(245, 40)
        Me.BtnSpaceR.TabIndex = 56
        Me.BtnSpaceR.UseVisualStyleBackColor = True
        '
        'BtnLeftAltR
        '
        Me.BtnLeftAltR.BackgroundImage = My.Resources.Resources.LeftAltR
        Me.BtnLeftAltR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftAltR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftAltR.Location = New System.Drawing.Point(105, 176)
        Me.BtnLeftAltR.Name = "BtnLeftAltR"
        Me.BtnLeftAltR.Size = New System.Drawing.Size(44, 40)
        Me.BtnLeftAltR.TabIndex = 55
        Me.BtnLeftAltR.UseVisualStyleBackColor = True
        '
        'BtnLeftWindowR
        '
        Me.BtnLeftWindowR.BackgroundImage = My.Resources.Resources.Window
        Me.BtnLeftWindowR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftWindowR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftWindowR.Location = New System.Drawing.Point(58, 176)
        Me.BtnLeftWindowR.Name = "BtnLeftWindowR"
        Me.BtnLeftWindowR.Size = New System.Drawing.Size(45, 40)
        Me.BtnLeftWindowR.TabIndex = 54
        Me.BtnLeftWindowR.UseVisualStyleBackColor = True
        '
        'BtnLeftCtrlR
        '
        Me.BtnLeftCtrlR.BackgroundImage = My.Resources.Resources.LeftCtrlR
        Me.BtnLeftCtrlR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftCtrlR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftCtrlR.Location = New System.Drawing.Point(13, 176)
        Me.BtnLeftCtrlR.Name = "BtnLeftCtrlR"
        Me.BtnLeftCtrlR.Size = New System.Drawing.Size(43, 40)
        Me.BtnLeftCtrlR.TabIndex = 53
        Me.BtnLeftCtrlR.UseVisualStyleBackColor = True
        '
        'BtnRightShiftR
        '
        Me.BtnRightShiftR.BackgroundImage = My.Resources.Resources.RightShiftR
        Me.BtnRightShiftR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightShiftR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightShiftR.Location = New System.Drawing.Point(481, 134)
        Me.BtnRightShiftR.Name = "BtnRightShiftR"
        Me.BtnRightShiftR.Size = New System.Drawing.Size(91, 40)
        Me.BtnRightShiftR.TabIndex = 52
        Me.BtnRightShiftR.UseVisualStyleBackColor = True
        '
        'BtnLeftShiftR
        '
        Me.BtnLeftShiftR.BackgroundImage = My.Resources.Resources.LeftShiftR
        Me.BtnLeftShiftR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftShiftR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftShiftR.Location = New System.Drawing.Point(13, 134)
        Me.BtnLeftShiftR.Name = "BtnLeftShiftR"
        Me.BtnLeftShiftR.Size = New System.Drawing.Size(76, 40)
        Me.BtnLeftShiftR.TabIndex = 51
        Me.BtnLeftShiftR.UseVisualStyleBackColor = True
        '
        'BtnPipeR
        '
        Me.BtnPipeR.BackgroundImage = My.Resources.Resources.PipeR
        Me.BtnPipeR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPipeR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPipeR.Location = New System.Drawing.Point(535, 50)
        Me.BtnPipeR.Name = "BtnPipeR"
        Me.BtnPipeR.Size = New System.Drawing.Size(37, 40)
        Me.BtnPipeR.TabIndex = 50
        Me.BtnPipeR.UseVisualStyleBackColor = True
        '
        'BtnBSR
        '
        Me.BtnBSR.BackgroundImage = My.Resources.Resources.BackSpaceR
        Me.BtnBSR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBSR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBSR.Location = New System.Drawing.Point(521, 8)
        Me.BtnBSR.Name = "BtnBSR"
        Me.BtnBSR.Size = New System.Drawing.Size(51, 40)
        Me.BtnBSR.TabIndex = 49
        Me.BtnBSR.UseVisualStyleBackColor = True
        '
        'BtnPlusR
        '
        Me.BtnPlusR.BackgroundImage = My.Resources.Resources.PlusR
        Me.BtnPlusR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPlusR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPlusR.Location = New System.Drawing.Point(482, 8)
        Me.BtnPlusR.Name = "BtnPlusR"
        Me.BtnPlusR.Size = New System.Drawing.Size(37, 40)
        Me.BtnPlusR.TabIndex = 48
        Me.BtnPlusR.UseVisualStyleBackColor = True
        '
        'BtnMinusR
        '
        Me.BtnMinusR.BackgroundImage = My.Resources.Resources.MinusR
        Me.BtnMinusR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMinusR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinusR.Location = New System.Drawing.Point(443, 8)
        Me.BtnMinusR.Name = "BtnMinusR"
        Me.BtnMinusR.Size = New System.Drawing.Size(37, 40)
        Me.BtnMinusR.TabIndex = 47
        Me.BtnMinusR.UseVisualStyleBackColor = True
        '
        'BtnRightBressR
        '
        Me.BtnRightBressR.BackgroundImage = My.Resources.Resources.RightBressR
        Me.BtnRightBressR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightBressR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightBressR.Location = New System.Drawing.Point(496, 50)
        Me.BtnRightBressR.Name = "BtnRightBressR"
        Me.BtnRightBressR.Size = New System.Drawing.Size(37, 40)
        Me.BtnRightBressR.TabIndex = 46
        Me.BtnRightBressR.UseVisualStyleBackColor = True
        '
        'BtnLeftBressR
        '
        Me.BtnLeftBressR.BackgroundImage = My.Resources.Resources.LeftBressR
        Me.BtnLeftBressR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftBressR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftBressR.Location = New System.Drawing.Point(457, 50)
        Me.BtnLeftBressR.Name = "BtnLeftBressR"
        Me.BtnLeftBressR.Size = New System.Drawing.Size(37, 40)
        Me.BtnLeftBressR.TabIndex = 45
        Me.BtnLeftBressR.UseVisualStyleBackColor = True
        '
        'BtnQuotR
        '
        Me.BtnQuotR.BackgroundImage = My.Resources.Resources.QuotR
        Me.BtnQuotR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQuotR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQuotR.Location = New System.Drawing.Point(459, 92)
        Me.BtnQuotR.Name = "BtnQuotR"
        Me.BtnQuotR.Size = New System.Drawing.Size(37, 40)
        Me.BtnQuotR.TabIndex = 44
        Me.BtnQuotR.UseVisualStyleBackColor = True
        '
        'BtnCapsR
        '
        Me.BtnCapsR.BackgroundImage = My.Resources.Resources.CapsR
        Me.BtnCapsR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCapsR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCapsR.Location = New System.Drawing.Point(14, 92)
        Me.BtnCapsR.Name = "BtnCapsR"
        Me.BtnCapsR.Size = New System.Drawing.Size(53, 40)
        Me.BtnCapsR.TabIndex = 43
        Me.BtnCapsR.UseVisualStyleBackColor = True
        '
        'BtnTabR
        '
        Me.BtnTabR.BackgroundImage = My.Resources.Resources.TabR
        Me.BtnTabR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTabR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTabR.Location = New System.Drawing.Point(14, 50)
        Me.BtnTabR.Name = "BtnTabR"
        Me.BtnTabR.Size = New System.Drawing.Size(51, 40)
        Me.BtnTabR.TabIndex = 42
        Me.BtnTabR.UseVisualStyleBackColor = True
        '
        'BtnTiledR
        '
        Me.BtnTiledR.BackgroundImage = My.Resources.Resources.TiledR
        Me.BtnTiledR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTiledR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTiledR.Location = New System.Drawing.Point(14, 8)
        Me.BtnTiledR.Name = "BtnTiledR"
        Me.BtnTiledR.Size = New System.Drawing.Size(37, 40)
        Me.BtnTiledR.TabIndex = 41
        Me.BtnTiledR.UseVisualStyleBackColor = True
        '
        'BtnQueMarkR
        '
        Me.BtnQueMarkR.BackgroundImage = My.Resources.Resources.QueMarkR
        Me.BtnQueMarkR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQueMarkR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQueMarkR.Location = New System.Drawing.Point(442, 134)
        Me.BtnQueMarkR.Name = "BtnQueMarkR"
        Me.BtnQueMarkR.Size = New System.Drawing.Size(37, 40)
        Me.BtnQueMarkR.TabIndex = 40
        Me.BtnQueMarkR.UseVisualStyleBackColor = True
        '
        'BtnGreaterThanR
        '
        Me.BtnGreaterThanR.BackgroundImage = My.Resources.Resources.GraterThanR
        Me.BtnGreaterThanR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGreaterThanR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGreaterThanR.Location = New System.Drawing.Point(403, 134)
        Me.BtnGreaterThanR.Name = "BtnGreaterThanR"
        Me.BtnGreaterThanR.Size = New System.Drawing.Size(37, 40)
        Me.BtnGreaterThanR.TabIndex = 39
        Me.BtnGreaterThanR.UseVisualStyleBackColor = True
        '
        'BtnLessThanR
        '
        Me.BtnLessThanR.BackgroundImage = My.Resources.Resources.LessThanR
        Me.BtnLessThanR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLessThanR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLessThanR.Location = New System.Drawing.Point(364, 134)
        Me.BtnLessThanR.Name = "BtnLessThanR"
        Me.BtnLessThanR.Size = New System.Drawing.Size(37, 40)
        Me.BtnLessThanR.TabIndex = 38
        Me.BtnLessThanR.UseVisualStyleBackColor = True
        '
        'BtnMR
        '
        Me.BtnMR.BackgroundImage = My.Resources.Resources.MR
        Me.BtnMR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMR.Location = New System.Drawing.Point(325, 134)
        Me.BtnMR.Name = "BtnMR"
        Me.BtnMR.Size = New System.Drawing.Size(37, 40)
        Me.BtnMR.TabIndex = 37
        Me.BtnMR.UseVisualStyleBackColor = True
        '
        'BtnNR
        '
        Me.BtnNR.BackgroundImage = My.Resources.Resources.NR
        Me.BtnNR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNR.Location = New System.Drawing.Point(286, 134)
        Me.BtnNR.Name = "BtnNR"
        Me.BtnNR.Size = New System.Drawing.Size(37, 40)
        Me.BtnNR.TabIndex = 36
        Me.BtnNR.UseVisualStyleBackColor = True
        '
        'BtnBR
        '
        Me.BtnBR.BackgroundImage = My.Resources.Resources.BR
        Me.BtnBR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBR.Location = New System.Drawing.Point(247, 134)
        Me.BtnBR.Name = "BtnBR"
        Me.BtnBR.Size = New System.Drawing.Size(37, 40)
        Me.BtnBR.TabIndex = 35
        Me.BtnBR.UseVisualStyleBackColor = True
        '
        'BtnVR
        '
        Me.BtnVR.BackgroundImage = My.Resources.Resources.VR
        Me.BtnVR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVR.Location = New System.Drawing.Point(208, 134)
        Me.BtnVR.Name = "BtnVR"
        Me.BtnVR.Size = New System.Drawing.Size(37, 40)
        Me.BtnVR.TabIndex = 34
        Me.BtnVR.UseVisualStyleBackColor = True
        '
        'BtnCR
        '
        Me.BtnCR.BackgroundImage = My.Resources.Resources.CR
        Me.BtnCR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCR.Location = New System.Drawing.Point(169, 134)
        Me.BtnCR.Name = "BtnCR"
        Me.BtnCR.Size = New System.Drawing.Size(37, 40)
        Me.BtnCR.TabIndex = 33
        Me.BtnCR.UseVisualStyleBackColor = True
        '
        'BtnXR
        '
        Me.BtnXR.BackgroundImage = My.Resources.Resources.XR
        Me.BtnXR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnXR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnXR.Location = New System.Drawing.Point(130, 134)
        Me.BtnXR.Name = "BtnXR"
        Me.BtnXR.Size = New System.Drawing.Size(37, 40)
        Me.BtnXR.TabIndex = 32
        Me.BtnXR.UseVisualStyleBackColor = True
        '
        'BtnZR
        '
        Me.BtnZR.BackgroundImage = My.Resources.Resources.ZR
        Me.BtnZR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnZR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZR.Location = New System.Drawing.Point(91, 134)
        Me.BtnZR.Name = "BtnZR"
        Me.BtnZR.Size = New System.Drawing.Size(37, 40)
        Me.BtnZR.TabIndex = 31
        Me.BtnZR.UseVisualStyleBackColor = True
        '
        'BtnColonR
        '
        Me.BtnColonR.BackgroundImage = My.Resources.Resources.ColonR
        Me.BtnColonR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnColonR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnColonR.Location = New System.Drawing.Point(420, 92)
        Me.BtnColonR.Name = "BtnColonR"
        Me.BtnColonR.Size = New System.Drawing.Size(37, 40)
        Me.BtnColonR.TabIndex = 30
        Me.BtnColonR.UseVisualStyleBackColor = True
        '
        'BtnLR
        '
        Me.BtnLR.BackgroundImage = My.Resources.Resources.LR
        Me.BtnLR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLR.Location = New System.Drawing.Point(380, 92)
        Me.BtnLR.Name = "BtnLR"
        Me.BtnLR.Size = New System.Drawing.Size(37, 40)
        Me.BtnLR.TabIndex = 29
        Me.BtnLR.UseVisualStyleBackColor = True
        '
        'BtnKR
        '
        Me.BtnKR.BackgroundImage = My.Resources.Resources.KR
        Me.BtnKR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnKR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnKR.Location = New System.Drawing.Point(341, 92)
        Me.BtnKR.Name = "BtnKR"
        Me.BtnKR.Size = New System.Drawing.Size(37, 40)
        Me.BtnKR.TabIndex = 28
        Me.BtnKR.UseVisualStyleBackColor = True
        '
        'BtnJR
        '
        Me.BtnJR.BackgroundImage = My.Resources.Resources.JR
        Me.BtnJR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnJR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJR.Location = New System.Drawing.Point(302, 92)
        Me.BtnJR.Name = "BtnJR"
        Me.BtnJR.Size = New System.Drawing.Size(37, 40)
        Me.BtnJR.TabIndex = 27
        Me.BtnJR.UseVisualStyleBackColor = True
        '
        'BtnHR
        '
        Me.BtnHR.BackgroundImage = My.Resources.Resources.HR
        Me.BtnHR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnHR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHR.Location = New System.Drawing.Point(263, 92)
        Me.BtnHR.Name = "BtnHR"
        Me.BtnHR.Size = New System.Drawing.Size(37, 40)
        Me.BtnHR.TabIndex = 26
        Me.BtnHR.UseVisualStyleBackColor = True
        '
        'BtnGR
        '
        Me.BtnGR.BackgroundImage = My.Resources.Resources.GR
        Me.BtnGR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGR.Location = New System.Drawing.Point(224, 92)
        Me.BtnGR.Name = "BtnGR"
        Me.BtnGR.Size = New System.Drawing.Size(37, 40)
        Me.BtnGR.TabIndex = 25
        Me.BtnGR.UseVisualStyleBackColor = True
        '
        'BtnFR
        '
        Me.BtnFR.BackgroundImage = My.Resources.Resources.FR
        Me.BtnFR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnFR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFR.Location = New System.Drawing.Point(185, 92)
        Me.BtnFR.Name = "BtnFR"
        Me.BtnFR.Size = New System.Drawing.Size(37, 40)
        Me.BtnFR.TabIndex = 24
        Me.BtnFR.UseVisualStyleBackColor = True
        '
        'BtnDR
        '
        Me.BtnDR.BackgroundImage = My.Resources.Resources.DR
        Me.BtnDR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDR.Location = New System.Drawing.Point(146, 92)
        Me.BtnDR.Name = "BtnDR"
        Me.BtnDR.Size = New System.Drawing.Size(37, 40)
        Me.BtnDR.TabIndex = 23
        Me.BtnDR.UseVisualStyleBackColor = True
        '
        'BtnSR
        '
        Me.BtnSR.BackgroundImage = My.Resources.Resources.SR
        Me.BtnSR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSR.Location = New System.Drawing.Point(107, 92)
        Me.BtnSR.Name = "BtnSR"
        Me.BtnSR.Size = New System.Drawing.Size(37, 40)
        Me.BtnSR.TabIndex = 22
        Me.BtnSR.UseVisualStyleBackColor = True
        '
        'BtnAR
        '
        Me.BtnAR.BackgroundImage = My.Resources.Resources.AR
        Me.BtnAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAR.Location = New System.Drawing.Point(69, 92)
        Me.BtnAR.Name = "BtnAR"
        Me.BtnAR.Size = New System.Drawing.Size(37, 40)
        Me.BtnAR.TabIndex = 21
        Me.BtnAR.UseVisualStyleBackColor = True
        '
        'BtnPR
        '
        Me.BtnPR.BackgroundImage = My.Resources.Resources.PR
        Me.BtnPR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPR.Location = New System.Drawing.Point(418, 50)
        Me.BtnPR.Name = "BtnPR"
        Me.BtnPR.Size = New System.Drawing.Size(37, 40)
        Me.BtnPR.TabIndex = 20
        Me.BtnPR.UseVisualStyleBackColor = True
        '
        'BtnOR
        '
        Me.BtnOR.BackgroundImage = My.Resources.Resources._OR
        Me.BtnOR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOR.Location = New System.Drawing.Point(379, 50)
        Me.BtnOR.Name = "BtnOR"
        Me.BtnOR.Size = New System.Drawing.Size(37, 40)
        Me.BtnOR.TabIndex = 19
        Me.BtnOR.UseVisualStyleBackColor = True
        '
        'BtnIR
        '
        Me.BtnIR.BackgroundImage = My.Resources.Resources.IR
        Me.BtnIR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIR.Location = New System.Drawing.Point(340, 50)
        Me.BtnIR.Name = "BtnIR"
        Me.BtnIR.Size = New System.Drawing.Size(37, 40)
        Me.BtnIR.TabIndex = 18
        Me.BtnIR.UseVisualStyleBackColor = True
        '
        'BtnUR
        '
        Me.BtnUR.BackgroundImage = My.Resources.Resources.UR
        Me.BtnUR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnUR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUR.Location = New System.Drawing.Point(301, 50)
        Me.BtnUR.Name = "BtnUR"
        Me.BtnUR.Size = New System.Drawing.Size(37, 40)
        Me.BtnUR.TabIndex = 17
        Me.BtnUR.UseVisualStyleBackColor = True
        '
        'BtnYR
        '
        Me.BtnYR.BackgroundImage = My.Resources.Resources.YR
        Me.BtnYR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnYR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnYR.Location = New System.Drawing.Point(262, 50)
        Me.BtnYR.Name = "BtnYR"
        Me.BtnYR.Size = New System.Drawing.Size(37, 40)
        Me.BtnYR.TabIndex = 16
        Me.BtnYR.UseVisualStyleBackColor = True
        '
        'BtnTR
        '
        Me.BtnTR.BackgroundImage = My.Resources.Resources.TR
        Me.BtnTR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTR.Location = New System.Drawing.Point(223, 50)
        Me.BtnTR.Name = "BtnTR"
        Me.BtnTR.Size = New System.Drawing.Size(37, 40)
        Me.BtnTR.TabIndex = 15
        Me.BtnTR.UseVisualStyleBackColor = True
        '
        'BtnRR
        '
        Me.BtnRR.BackgroundImage = My.Resources.Resources.RR
        Me.BtnRR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRR.Location = New System.Drawing.Point(184, 50)
        Me.BtnRR.Name = "BtnRR"
        Me.BtnRR.Size = New System.Drawing.Size(37, 40)
        Me.BtnRR.TabIndex = 14
        Me.BtnRR.UseVisualStyleBackColor = True
        '
        'BtnER
        '
        Me.BtnER.BackgroundImage = My.Resources.Resources.ER
        Me.BtnER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnER.Location = New System.Drawing.Point(145, 50)
        Me.BtnER.Name = "BtnER"
        Me.BtnER.Size = New System.Drawing.Size(37, 40)
        Me.BtnER.TabIndex = 13
        Me.BtnER.UseVisualStyleBackColor = True
        '
        'BtnWR
        '
        Me.BtnWR.BackgroundImage = My.Resources.Resources.WR
        Me.BtnWR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWR.Location = New System.Drawing.Point(106, 50)
        Me.BtnWR.Name = "BtnWR"
        Me.BtnWR.Size = New System.Drawing.Size(37, 40)
        Me.BtnWR.TabIndex = 12
        Me.BtnWR.UseVisualStyleBackColor = True
        '
        'BtnQR
        '
        Me.BtnQR.BackgroundImage = My.Resources.Resources.QR
        Me.BtnQR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQR.Location = New System.Drawing.Point(67, 50)
        Me.BtnQR.Name = "BtnQR"
        Me.BtnQR.Size = New System.Drawing.Size(37, 40)
        Me.BtnQR.TabIndex = 11
        Me.BtnQR.UseVisualStyleBackColor = True
        '
        'Btn0R
        '
        Me.Btn0R.BackgroundImage = My.Resources.Resources._000R
        Me.Btn0R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn0R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn0R.Location = New System.Drawing.Point(404, 8)
        Me.Btn0R.Name = "Btn0R"
        Me.Btn0R.Size = New System.Drawing.Size(37, 40)
        Me.Btn0R.TabIndex = 10
        Me.Btn0R.UseVisualStyleBackColor = True
        '
        'Btn9R
        '
        Me.Btn9R.BackgroundImage = My.Resources.Resources._009R
        Me.Btn9R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn9R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn9R.Location = New System.Drawing.Point(365, 8)
        Me.Btn9R.Name = "Btn9R"
        Me.Btn9R.Size = New System.Drawing.Size(37, 40)
        Me.Btn9R.TabIndex = 9
        Me.Btn9R.UseVisualStyleBackColor = True
        '
        'Btn8R
        '
        Me.Btn8R.BackgroundImage = My.Resources.Resources._008R
        Me.Btn8R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn8R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn8R.Location = New System.Drawing.Point(326, 8)
        Me.Btn8R.Name = "Btn8R"
        Me.Btn8R.Size = New System.Drawing.Size(37, 40)
        Me.Btn8R.TabIndex = 8
        Me.Btn8R.UseVisualStyleBackColor = True
        '
        'Btn7R
        '
        Me.Btn7R.BackgroundImage = My.Resources.Resources._007R
        Me.Btn7R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn7R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7R.Location = New System.Drawing.Point(287, 8)
        Me.Btn7R.Name = "Btn7R"
        Me.Btn7R.Size = New System.Drawing.Size(37, 40)
        Me.Btn7R.TabIndex = 7
        Me.Btn7R.UseVisualStyleBackColor = True
        '
        'Btn6R
        '
        Me.Btn6R.BackgroundImage = My.Resources.Resources._006R
        Me.Btn6R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn6R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6R.Location = New System.Drawing.Point(248, 8)
        Me.Btn6R.Name = "Btn6R"
        Me.Btn6R.Size = New System.Drawing.Size(37, 40)
        Me.Btn6R.TabIndex = 6
        Me.Btn6R.UseVisualStyleBackColor = True
        '
        'Btn5R
        '
        Me.Btn5R.BackgroundImage = My.Resources.Resources._005R
        Me.Btn5R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn5R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5R.Location = New System.Drawing.Point(209, 8)
        Me.Btn5R.Name = "Btn5R"
        Me.Btn5R.Size = New System.Drawing.Size(37, 40)
        Me.Btn5R.TabIndex = 5
        Me.Btn5R.UseVisualStyleBackColor = True
        '
        'Btn4R
        '
        Me.Btn4R.BackgroundImage = My.Resources.Resources._004R
        Me.Btn4R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn4R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4R.Location = New System.Drawing.Point(170, 8)
        Me.Btn4R.Name = "Btn4R"
        Me.Btn4R.Size = New System.Drawing.Size(37, 40)
        Me.Btn4R.TabIndex = 4
        Me.Btn4R.UseVisualStyleBackColor = True
        '
        'Btn3R
        '
        Me.Btn3R.BackgroundImage = My.Resources.Resources._003R
        Me.Btn3R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn3R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3R.Location = New System.Drawing.Point(131, 8)
        Me.Btn3R.Name = "Btn3R"
        Me.Btn3R.Size = New System.Drawing.Size(37, 40)
        Me.Btn3R.TabIndex = 3
        Me.Btn3R.UseVisualStyleBackColor = True
        '
        'Btn2R
        '
        Me.Btn2R.BackgroundImage = My.Resources.Resources._002R
        Me.Btn2R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn2R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2R.Location = New System.Drawing.Point(92, 8)
        Me.Btn2R.Name = "Btn2R"
        Me.Btn2R.Size = New System.Drawing.Size(37, 40)
        Me.Btn2R.TabIndex = 2
        Me.Btn2R.UseVisualStyleBackColor = True
        '
        'Btn1R
        '
        Me.Btn1R.BackgroundImage = My.Resources.Resources._001R
        Me.Btn1R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn1R.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1R.Location = New System.Drawing.Point(53, 8)
        Me.Btn1R.Name = "Btn1R"
        Me.Btn1R.Size = New System.Drawing.Size(37, 40)
        Me.Btn1R.TabIndex = 1
        Me.Btn1R.UseVisualStyleBackColor = True
        '
        'ImageCollectionForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.BtnRightAltR)
        Me.Controls.Add(Me.BtnEnterR)
        Me.Controls.Add(Me.BtnRightCtrlR)
        Me.Controls.Add(Me.BtnContextMenuR)
        Me.Controls.Add(Me.BtnRightWindowR)
        Me.Controls.Add(Me.BtnSpaceR)
        Me.Controls.Add(Me.BtnLeftAltR)
        Me.Controls.Add(Me.BtnLeftWindowR)
        Me.Controls.Add(Me.BtnLeftCtrlR)
        Me.Controls.Add(Me.BtnRightShiftR)
        Me.Controls.Add(Me.BtnLeftShiftR)
        Me.Controls.Add(Me.BtnPipeR)
        Me.Controls.Add(Me.BtnBSR)
        Me.Controls.Add(Me.BtnPlusR)
        Me.Controls.Add(Me.BtnMinusR)
        Me.Controls.Add(Me.BtnRightBressR)
        Me.Controls.Add(Me.BtnLeftBressR)
        Me.Controls.Add(Me.BtnQuotR)
        Me.Controls.Add(Me.BtnCapsR)
        Me.Controls.Add(Me.BtnTabR)
        Me.Controls.Add(Me.BtnTiledR)
        Me.Controls.Add(Me.BtnQueMarkR)
        Me.Controls.Add(Me.BtnGreaterThanR)
        Me.Controls.Add(Me.BtnLessThanR)
        Me.Controls.Add(Me.BtnMR)
        Me.Controls.Add(Me.BtnNR)
        Me.Controls.Add(Me.BtnBR)
        Me.Controls.Add(Me.BtnVR)
        Me.Controls.Add(Me.BtnCR)
        Me.Controls.Add(Me.BtnXR)
        Me.Controls.Add(Me.BtnZR)
        Me.Controls.Add(Me.BtnColonR)
        Me.Controls.Add(Me.BtnLR)
        Me.Controls.Add(Me.BtnKR)
        Me.Controls.Add(Me.BtnJR)
        Me.Controls.Add(Me.BtnHR)
        Me.Controls.Add(Me.BtnGR)
        Me.Controls.Add(Me.BtnFR)
        Me.Controls.Add(Me.BtnDR)
        Me.Controls.Add(Me.BtnSR)
        Me.Controls.Add(Me.BtnAR)
        Me.Controls.Add(Me.BtnPR)
        Me.Controls.Add(Me.BtnOR)
        Me.Controls.Add(Me.BtnIR)
        Me.Controls.Add(Me.BtnUR)
        Me.Controls.Add(Me.BtnYR)
        Me.Controls.Add(Me.BtnTR)
        Me.Controls.Add(Me.BtnRR)
        Me.Controls.Add(Me.BtnER)
        Me.Controls.Add(Me.BtnWR)
        Me.Controls.Add(Me.BtnQR)
        Me.Controls.Add(Me.Btn0R)
        Me.Controls.Add(Me.Btn9R)
        Me.Controls.Add(Me.Btn8R)
        Me.Controls.Add(Me.Btn7R)
        Me.Controls.Add(Me.Btn6R)
        Me.Controls.Add(Me.Btn5R)
        Me.Controls.Add(Me.Btn4R)
        Me.Controls.Add(Me.Btn3R)
        Me.Controls.Add(Me.Btn2R)
        Me.Controls.Add(Me.Btn1R)
        Me.Name = "ImageCollectionForm2"
        Me.Text = "ImageCollectionForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn1R As System.Windows.Forms.Button
    Friend WithEvents Btn2R As System.Windows.Forms.Button
    Friend WithEvents Btn3R As System.Windows.Forms.Button
    Friend WithEvents Btn4R As System.Windows.Forms.Button
    Friend WithEvents Btn5R As System.Windows.Forms.Button
    Friend WithEvents Btn6R As System.Windows.Forms.Button
    Friend WithEvents Btn7R As System.Windows.Forms.Button
    Friend WithEvents Btn8R As System.Windows.Forms.Button
    Friend WithEvents Btn9R As System.Windows.Forms.Button
    Friend WithEvents Btn0R As System.Windows.Forms.Button
    Friend WithEvents BtnPR As System.Windows.Forms.Button
    Friend WithEvents BtnOR As System.Windows.Forms.Button
    Friend WithEvents BtnIR As System.Windows.Forms.Button
    Friend WithEvents BtnUR As System.Windows.Forms.Button
    Friend WithEvents BtnYR As System.Windows.Forms.Button
    Friend WithEvents BtnTR As System.Windows.Forms.Button
    Friend WithEvents BtnRR As System.Windows.Forms.Button
    Friend WithEvents BtnER As System.Windows.Forms.Button
    Friend WithEvents BtnWR As System.Windows.Forms.Button
    Friend WithEvents BtnQR As System.Windows.Forms.Button
    Friend WithEvents BtnColonR As System.Windows.Forms.Button
    Friend WithEvents BtnLR As System.Windows.Forms.Button
    Friend WithEvents BtnKR As System.Windows.Forms.Button
    Friend WithEvents BtnJR As System.Windows.Forms.Button
    Friend WithEvents BtnHR As System.Windows.Forms.Button
    Friend WithEvents BtnGR As System.Windows.Forms.Button
    Friend WithEvents BtnFR As System.Windows.Forms.Button
    Friend WithEvents BtnDR As System.Windows.Forms.Button
    Friend WithEvents BtnSR As System.Windows.Forms.Button
    Friend WithEvents BtnAR As System.Windows.Forms.Button
    Friend WithEvents BtnQueMarkR As System.Windows.Forms.Button
    Friend WithEvents BtnGreaterThanR As System.Windows.Forms.Button
    Friend WithEvents BtnLessThanR As System.Windows.Forms.Button
    Friend WithEvents BtnMR As System.Windows.Forms.Button
    Friend WithEvents BtnNR As System.Windows.Forms.Button
    Friend WithEvents BtnBR As System.Windows.Forms.Button
    Friend WithEvents BtnVR As System.Windows.Forms.Button
    Friend WithEvents BtnCR As System.Windows.Forms.Button
    Friend WithEvents BtnXR As System.Windows.Forms.Button
    Friend WithEvents BtnZR As System.Windows.Forms.Button
    Friend WithEvents BtnPipeR As System.Windows.Forms.Button
    Friend WithEvents BtnBSR As System.Windows.Forms.Button
    Friend WithEvents BtnPlusR As System.Windows.Forms.Button
    Friend WithEvents BtnMinusR As System.Windows.Forms.Button
    Friend WithEvents BtnRightBressR As System.Windows.Forms.Button
    Friend WithEvents BtnLeftBressR As System.Windows.Forms.Button
    Friend WithEvents BtnQuotR As System.Windows.Forms.Button
    Friend WithEvents BtnCapsR As System.Windows.Forms.Button
    Friend WithEvents BtnTabR As System.Windows.Forms.Button
    Friend WithEvents BtnTiledR As System.Windows.Forms.Button
    Friend WithEvents BtnEnterR As System.Windows.Forms.Button
    Friend WithEvents BtnRightCtrlR As System.Windows.Forms.Button
    Friend WithEvents BtnContextMenuR As System.Windows.Forms.Button
    Friend WithEvents BtnRightWindowR As System.Windows.Forms.Button
    Friend WithEvents BtnSpaceR As System.Windows.Forms.Button
    Friend WithEvents BtnLeftAltR As System.Windows.Forms.Button
    Friend WithEvents BtnLeftWindowR As System.Windows.Forms.Button
    Friend WithEvents BtnLeftCtrlR As System.Windows.Forms.Button
    Friend WithEvents BtnRightShiftR As System.Windows.Forms.Button
    Friend WithEvents BtnLeftShiftR As System.Windows.Forms.Button
    Friend WithEvents BtnRightAltR As System.Windows.Forms.Button
End Class
