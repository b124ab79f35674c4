<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageCollectionForm1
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
        Me.BtnRightAltB = New System.Windows.Forms.Button()
        Me.BtnEnterB = New System.Windows.Forms.Button()
        Me.BtnRightCtrlB = New System.Windows.Forms.Button()
        Me.BtnContextMenuB = New System.Windows.Forms.Button()
        Me.BtnRightWindowB = New System.Windows.Forms.Button()
        Me.BtnSpaceB = New System.Windows.Forms.Button()
        Me.BtnLeftAltB = New System.Windows.Forms.Button()
        Me.BtnLeftWindowB = New System.Windows.Forms.Button()
        Me.BtnLeftCtrlB = New System.Windows.Forms.Button()
        Me.BtnRightShiftB = New System.Windows.Forms.Button()
        Me.BtnLeftShiftB = New System.Windows.Forms.Button()
        Me.BtnPipeB = New System.Windows.Forms.Button()
        Me.BtnBSB = New System.Windows.Forms.Button()
        Me.BtnPlusB = New System.Windows.Forms.Button()
        Me.BtnMinusB = New System.Windows.Forms.Button()
        Me.BtnRightBressB = New System.Windows.Forms.Button()
        Me.BtnLeftBressB = New System.Windows.Forms.Button()
        Me.BtnQuotB = New System.Windows.Forms.Button()
        Me.BtnCapsB = New System.Windows.Forms.Button()
        Me.BtnTabB = New System.Windows.Forms.Button()
        Me.BtnTiledB = New System.Windows.Forms.Button()
        Me.BtnQueMarkB = New System.Windows.Forms.Button()
        Me.BtnGreaterThanB = New System.Windows.Forms.Button()
        Me.BtnLessThanB = New System.Windows.Forms.Button()
        Me.BtnMB = New System.Windows.Forms.Button()
        Me.BtnNB = New System.Windows.Forms.Button()
        Me.BtnBB = New System.Windows.Forms.Button()
        Me.BtnVB = New System.Windows.Forms.Button()
        Me.BtnCB = New System.Windows.Forms.Button()
        Me.BtnXB = New System.Windows.Forms.Button()
        Me.BtnZB = New System.Windows.Forms.Button()
        Me.BtnColonB = New System.Windows.Forms.Button()
        Me.BtnLB = New System.Windows.Forms.Button()
        Me.BtnKB = New System.Windows.Forms.Button()
        Me.BtnJB = New System.Windows.Forms.Button()
        Me.BtnHB = New System.Windows.Forms.Button()
        Me.BtnGB = New System.Windows.Forms.Button()
        Me.BtnFB = New System.Windows.Forms.Button()
        Me.BtnDB = New System.Windows.Forms.Button()
        Me.BtnSB = New System.Windows.Forms.Button()
        Me.BtnAB = New System.Windows.Forms.Button()
        Me.BtnPB = New System.Windows.Forms.Button()
        Me.BtnOB = New System.Windows.Forms.Button()
        Me.BtnIB = New System.Windows.Forms.Button()
        Me.BtnUB = New System.Windows.Forms.Button()
        Me.BtnYB = New System.Windows.Forms.Button()
        Me.BtnTB = New System.Windows.Forms.Button()
        Me.BtnRB = New System.Windows.Forms.Button()
        Me.BtnEB = New System.Windows.Forms.Button()
        Me.BtnWB = New System.Windows.Forms.Button()
        Me.BtnQB = New System.Windows.Forms.Button()
        Me.Btn0B = New System.Windows.Forms.Button()
        Me.Btn9B = New System.Windows.Forms.Button()
        Me.Btn8B = New System.Windows.Forms.Button()
        Me.Btn7B = New System.Windows.Forms.Button()
        Me.Btn6B = New System.Windows.Forms.Button()
        Me.Btn5B = New System.Windows.Forms.Button()
        Me.Btn4B = New System.Windows.Forms.Button()
        Me.Btn3B = New System.Windows.Forms.Button()
        Me.Btn2B = New System.Windows.Forms.Button()
        Me.Btn1B = New System.Windows.Forms.Button()
        Me.BtnRightAlt = New System.Windows.Forms.Button()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnRightCtrl = New System.Windows.Forms.Button()
        Me.BtnContextMenu = New System.Windows.Forms.Button()
        Me.BtnRightWindow = New System.Windows.Forms.Button()
        Me.BtnSpace = New System.Windows.Forms.Button()
        Me.BtnLeftAlt = New System.Windows.Forms.Button()
        Me.BtnLeftWindow = New System.Windows.Forms.Button()
        Me.BtnLeftCtrl = New System.Windows.Forms.Button()
        Me.BtnRightShift = New System.Windows.Forms.Button()
        Me.BtnLeftShift = New System.Windows.Forms.Button()
        Me.BtnPipe = New System.Windows.Forms.Button()
        Me.BtnBS = New System.Windows.Forms.Button()
        Me.BtnPlus = New System.Windows.Forms.Button()
        Me.BtnMinus = New System.Windows.Forms.Button()
        Me.BtnRightBress = New System.Windows.Forms.Button()
        Me.BtnLeftBress = New System.Windows.Forms.Button()
        Me.BtnQuot = New System.Windows.Forms.Button()
        Me.BtnCaps = New System.Windows.Forms.Button()
        Me.BtnTab = New System.Windows.Forms.Button()
        Me.BtnTiled = New System.Windows.Forms.Button()
        Me.BtnQueMark = New System.Windows.Forms.Button()
        Me.BtnGreaterThan = New System.Windows.Forms.Button()
        Me.BtnLessThan = New System.Windows.Forms.Button()
        Me.BtnM = New System.Windows.Forms.Button()
        Me.BtnN = New System.Windows.Forms.Button()
        Me.BtnB = New System.Windows.Forms.Button()
        Me.BtnV = New System.Windows.Forms.Button()
        Me.BtnC = New System.Windows.Forms.Button()
        Me.BtnX = New System.Windows.Forms.Button()
        Me.BtnZ = New System.Windows.Forms.Button()
        Me.BtnColon = New System.Windows.Forms.Button()
        Me.BtnL = New System.Windows.Forms.Button()
        Me.BtnK = New System.Windows.Forms.Button()
        Me.BtnJ = New System.Windows.Forms.Button()
        Me.BtnH = New System.Windows.Forms.Button()
        Me.BtnG = New System.Windows.Forms.Button()
        Me.BtnF = New System.Windows.Forms.Button()
        Me.BtnD = New System.Windows.Forms.Button()
        Me.BtnS = New System.Windows.Forms.Button()
        Me.BtnA = New System.Windows.Forms.Button()
        Me.BtnP = New System.Windows.Forms.Button()
        Me.BtnO = New System.Windows.Forms.Button()
        Me.BtnI = New System.Windows.Forms.Button()
        Me.BtnU = New System.Windows.Forms.Button()
        Me.BtnY = New System.Windows.Forms.Button()
        Me.BtnT = New System.Windows.Forms.Button()
        Me.BtnR = New System.Windows.Forms.Button()
        Me.BtnE = New System.Windows.Forms.Button()
        Me.BtnW = New System.Windows.Forms.Button()
        Me.BtnQ = New System.Windows.Forms.Button()
        Me.Btn0 = New System.Windows.Forms.Button()
        Me.Btn9 = New System.Windows.Forms.Button()
        Me.Btn8 = New System.Windows.Forms.Button()
        Me.Btn7 = New System.Windows.Forms.Button()
        Me.Btn6 = New System.Windows.Forms.Button()
        Me.Btn5 = New System.Windows.Forms.Button()
        Me.Btn4 = New System.Windows.Forms.Button()
        Me.Btn3 = New System.Windows.Forms.Button()
        Me.Btn2 = New System.Windows.Forms.Button()
        Me.Btn1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtnRightAltB
        '
        Me.BtnRightAltB.BackgroundImage = My.Resources.Resources.RightAltB
        Me.BtnRightAltB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightAltB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightAltB.Location = New System.Drawing.Point(398, 409)
        Me.BtnRightAltB.Name = "BtnRightAltB"
        Me.BtnRightAltB.Size = New System.Drawing.Size(45, 40)
        Me.BtnRightAltB.TabIndex = 192
        Me.BtnRightAltB.UseVisualStyleBackColor = True
        '
        'BtnEnterB
        '
        Me.BtnEnterB.BackgroundImage = My.Resources.Resources.EnterB
        Me.BtnEnterB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnterB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnterB.Location = New System.Drawing.Point(498, 325)
        Me.BtnEnterB.Name = "BtnEnterB"
        Me.BtnEnterB.Size = New System.Drawing.Size(74, 40)
        Me.BtnEnterB.TabIndex = 191
        Me.BtnEnterB.UseVisualStyleBackColor = True
        '
        'BtnRightCtrlB
        '
        Me.BtnRightCtrlB.BackgroundImage = My.Resources.Resources.RightCtrlB
        Me.BtnRightCtrlB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightCtrlB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightCtrlB.Location = New System.Drawing.Point(530, 409)
        Me.BtnRightCtrlB.Name = "BtnRightCtrlB"
        Me.BtnRightCtrlB.Size = New System.Drawing.Size(42, 40)
        Me.BtnRightCtrlB.TabIndex = 190
        Me.BtnRightCtrlB.UseVisualStyleBackColor = True
        '
        'BtnContextMenuB
        '
        Me.BtnContextMenuB.BackgroundImage = My.Resources.Resources.Content
        Me.BtnContextMenuB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnContextMenuB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnContextMenuB.Location = New System.Drawing.Point(488, 409)
        Me.BtnContextMenuB.Name = "BtnContextMenuB"
        Me.BtnContextMenuB.Size = New System.Drawing.Size(40, 40)
        Me.BtnContextMenuB.TabIndex = 189
        Me.BtnContextMenuB.UseVisualStyleBackColor = True
        '
        'BtnRightWindowB
        '
        Me.BtnRightWindowB.BackgroundImage = My.Resources.Resources.Window
        Me.BtnRightWindowB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightWindowB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightWindowB.Location = New System.Drawing.Point(445, 409)
        Me.BtnRightWindowB.Name = "BtnRightWindowB"
        Me.BtnRightWindowB.Size = New System.Drawing.Size(41, 40)
        Me.BtnRightWindowB.TabIndex = 188
        Me.BtnRightWindowB.UseVisualStyleBackColor = True
        '
        'BtnSpaceB
        '
        Me.BtnSpaceB.BackgroundImage = My.Resources.Resources.SpaceBarB
        Me.BtnSpaceB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSpaceB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSpaceB.Location = New System.Drawing.Point(151, 409)
        Me.BtnSpaceB.Name = "BtnSpaceB"
        Me.BtnSpaceB.Size = New System.Drawing.Size(245, 40)
        Me.BtnSpaceB.TabIndex = 187
        Me.BtnSpaceB.UseVisualStyleBackColor = True
        '
        'BtnLeftAltB
        '
        Me.BtnLeftAltB.BackgroundImage = My.Resources.Resources.LeftAltB
        Me.BtnLeftAltB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftAltB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftAltB.Location = New System.Drawing.Point(105, 409)
        Me.BtnLeftAltB.Name = "BtnLeftAltB"
        Me.BtnLeftAltB.Size = New System.Drawing.Size(44, 40)
        Me.BtnLeftAltB.TabIndex = 186
        Me.BtnLeftAltB.UseVisualStyleBackColor = True
        '
        'BtnLeftWindowB
        '
        Me.BtnLeftWindowB.BackgroundImage = My.Resources.Resources.Window
        Me.BtnLeftWindowB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftWindowB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftWindowB.Location = New System.Drawing.Point(58, 409)
        Me.BtnLeftWindowB.Name = "BtnLeftWindowB"
        Me.BtnLeftWindowB.Size = New System.Drawing.Size(45, 40)
        Me.BtnLeftWindowB.TabIndex = 185
        Me.BtnLeftWindowB.UseVisualStyleBackColor = True
        '
        'BtnLeftCtrlB
        '
        Me.BtnLeftCtrlB.BackgroundImage = My.Resources.Resources.LeftCtrlB
        Me.BtnLeftCtrlB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftCtrlB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftCtrlB.Location = New System.Drawing.Point(13, 409)
        Me.BtnLeftCtrlB.Name = "BtnLeftCtrlB"
        Me.BtnLeftCtrlB.Size = New System.Drawing.Size(43, 40)
        Me.BtnLeftCtrlB.TabIndex = 184
        Me.BtnLeftCtrlB.UseVisualStyleBackColor = True
        '
        'BtnRightShiftB
        '
        Me.BtnRightShiftB.BackgroundImage = My.Resources.Resources.RightShiftB
        Me.BtnRightShiftB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightShiftB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightShiftB.Location = New System.Drawing.Point(481, 367)
        Me.BtnRightShiftB.Name = "BtnRightShiftB"
        Me.BtnRightShiftB.Size = New System.Drawing.Size(91, 40)
        Me.BtnRightShiftB.TabIndex = 183
        Me.BtnRightShiftB.UseVisualStyleBackColor = True
        '
        'BtnLeftShiftB
        '
        Me.BtnLeftShiftB.BackgroundImage = My.Resources.Resources.LeftShiftB
        Me.BtnLeftShiftB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftShiftB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftShiftB.Location = New System.Drawing.Point(13, 367)
        Me.BtnLeftShiftB.Name = "BtnLeftShiftB"
        Me.BtnLeftShiftB.Size = New System.Drawing.Size(76, 40)
        Me.BtnLeftShiftB.TabIndex = 182
        Me.BtnLeftShiftB.UseVisualStyleBackColor = True
        '
        'BtnPipeB
        '
        Me.BtnPipeB.BackgroundImage = My.Resources.Resources.PipeB
        Me.BtnPipeB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPipeB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPipeB.Location = New System.Drawing.Point(535, 283)
        Me.BtnPipeB.Name = "BtnPipeB"
        Me.BtnPipeB.Size = New System.Drawing.Size(37, 40)
        Me.BtnPipeB.TabIndex = 181
        Me.BtnPipeB.UseVisualStyleBackColor = True
        '
        'BtnBSB
        '
        Me.BtnBSB.BackgroundImage = My.Resources.Resources.BackSpaceB
        Me.BtnBSB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBSB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBSB.Location = New System.Drawing.Point(521, 241)
        Me.BtnBSB.Name = "BtnBSB"
        Me.BtnBSB.Size = New System.Drawing.Size(51, 40)
        Me.BtnBSB.TabIndex = 180
        Me.BtnBSB.UseVisualStyleBackColor = True
        '
        'BtnPlusB
        '
        Me.BtnPlusB.BackgroundImage = My.Resources.Resources.PlusB
        Me.BtnPlusB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPlusB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPlusB.Location = New System.Drawing.Point(482, 241)
        Me.BtnPlusB.Name = "BtnPlusB"
        Me.BtnPlusB.Size = New System.Drawing.Size(37, 40)
        Me.BtnPlusB.TabIndex = 179
        Me.BtnPlusB.UseVisualStyleBackColor = True
        '
        'BtnMinusB
        '
        Me.BtnMinusB.BackgroundImage = My.Resources.Resources.MinusB
        Me.BtnMinusB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMinusB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinusB.Location = New System.Drawing.Point(443, 241)
        Me.BtnMinusB.Name = "BtnMinusB"
        Me.BtnMinusB.Size = New System.Drawing.Size(37, 40)
        Me.BtnMinusB.TabIndex = 178
        Me.BtnMinusB.UseVisualStyleBackColor = True
        '
        'BtnRightBressB
        '
        Me.BtnRightBressB.BackgroundImage = My.Resources.Resources.RightBressB
        Me.BtnRightBressB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightBressB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightBressB.Location = New System.Drawing.Point(496, 283)
        Me.BtnRightBressB.Name = "BtnRightBressB"
        Me.BtnRightBressB.Size = New System.Drawing.Size(37, 40)
        Me.BtnRightBressB.TabIndex = 177
        Me.BtnRightBressB.UseVisualStyleBackColor = True
        '
        'BtnLeftBressB
        '
        Me.BtnLeftBressB.BackgroundImage = My.Resources.Resources.LeftBressB
        Me.BtnLeftBressB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftBressB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftBressB.Location = New System.Drawing.Point(457, 283)
        Me.BtnLeftBressB.Name = "BtnLeftBressB"
        Me.BtnLeftBressB.Size = New System.Drawing.Size(37, 40)
        Me.BtnLeftBressB.TabIndex = 176
        Me.BtnLeftBressB.UseVisualStyleBackColor = True
        '
        'BtnQuotB
        '
        Me.BtnQuotB.BackgroundImage = My.Resources.Resources.QuotB
        Me.BtnQuotB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQuotB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQuotB.Location = New System.Drawing.Point(459, 325)
        Me.BtnQuotB.Name = "BtnQuotB"
        Me.BtnQuotB.Size = New System.Drawing.Size(37, 40)
        Me.BtnQuotB.TabIndex = 175
        Me.BtnQuotB.UseVisualStyleBackColor = True
        '
        'BtnCapsB
        '
        Me.BtnCapsB.BackgroundImage = My.Resources.Resources.CapsB
        Me.BtnCapsB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCapsB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCapsB.Location = New System.Drawing.Point(14, 325)
        Me.BtnCapsB.Name = "BtnCapsB"
        Me.BtnCapsB.Size = New System.Drawing.Size(53, 40)
        Me.BtnCapsB.TabIndex = 174
        Me.BtnCapsB.UseVisualStyleBackColor = True
        '
        'BtnTabB
        '
        Me.BtnTabB.BackgroundImage = My.Resources.Resources.TabB
        Me.BtnTabB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTabB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTabB.Location = New System.Drawing.Point(14, 283)
        Me.BtnTabB.Name = "BtnTabB"
        Me.BtnTabB.Size = New System.Drawing.Size(51, 40)
        Me.BtnTabB.TabIndex = 173
        Me.BtnTabB.UseVisualStyleBackColor = True
        '
        'BtnTiledB
        '
        Me.BtnTiledB.BackgroundImage = My.Resources.Resources.TiledB
        Me.BtnTiledB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTiledB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTiledB.Location = New System.Drawing.Point(14, 241)
        Me.BtnTiledB.Name = "BtnTiledB"
        Me.BtnTiledB.Size = New System.Drawing.Size(37, 40)
        Me.BtnTiledB.TabIndex = 172
        Me.BtnTiledB.UseVisualStyleBackColor = True
        '
        'BtnQueMarkB
        '
        Me.BtnQueMarkB.BackgroundImage = My.Resources.Resources.QueMarkB
        Me.BtnQueMarkB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQueMarkB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQueMarkB.Location = New System.Drawing.Point(442, 367)
        Me.BtnQueMarkB.Name = "BtnQueMarkB"
        Me.BtnQueMarkB.Size = New System.Drawing.Size(37, 40)
        Me.BtnQueMarkB.TabIndex = 171
        Me.BtnQueMarkB.UseVisualStyleBackColor = True
        '
        'BtnGreaterThanB
        '
        Me.BtnGreaterThanB.BackgroundImage = My.Resources.Resources.GraterThanB
        Me.BtnGreaterThanB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGreaterThanB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGreaterThanB.Location = New System.Drawing.Point(403, 367)
        Me.BtnGreaterThanB.Name = "BtnGreaterThanB"
        Me.BtnGreaterThanB.Size = New System.Drawing.Size(37, 40)
        Me.BtnGreaterThanB.TabIndex = 170
        Me.BtnGreaterThanB.UseVisualStyleBackColor = True
        '
        'BtnLessThanB
        '
        Me.BtnLessThanB.BackgroundImage = My.Resources.Resources.LessThanB
        Me.BtnLessThanB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLessThanB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLessThanB.Location = New System.Drawing.Point(364, 367)
        Me.BtnLessThanB.Name = "BtnLessThanB"
        Me.BtnLessThanB.Size = New System.Drawing.Size(37, 40)
        Me.BtnLessThanB.TabIndex = 169
        Me.BtnLessThanB.UseVisualStyleBackColor = True
        '
        'BtnMB
        '
        Me.BtnMB.BackgroundImage = My.Resources.Resources.MB
        Me.BtnMB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMB.Location = New System.Drawing.Point(325, 367)
        Me.BtnMB.Name = "BtnMB"
        Me.BtnMB.Size = New System.Drawing.Size(37, 40)
        Me.BtnMB.TabIndex = 168
        Me.BtnMB.UseVisualStyleBackColor = True
        '
        'BtnNB
        '
        Me.BtnNB.BackgroundImage = My.Resources.Resources.NB
        Me.BtnNB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNB.Location = New System.Drawing.Point(286, 367)
        Me.BtnNB.Name = "BtnNB"
        Me.BtnNB.Size = New System.Drawing.Size(37, 40)
        Me.BtnNB.TabIndex = 167
        Me.BtnNB.UseVisualStyleBackColor = True
        '
        'BtnBB
        '
        Me.BtnBB.BackgroundImage = My.Resources.Resources.BB
        Me.BtnBB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBB.Location = New System.Drawing.Point(247, 367)
        Me.BtnBB.Name = "BtnBB"
        Me.BtnBB.Size = New System.Drawing.Size(37, 40)
        Me.BtnBB.TabIndex = 166
        Me.BtnBB.UseVisualStyleBackColor = True
        '
        'BtnVB
        '
        Me.BtnVB.BackgroundImage = My.Resources.Resources.VB
        Me.BtnVB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVB.Location = New System.Drawing.Point(208, 367)
        Me.BtnVB.Name = "BtnVB"
        Me.BtnVB.Size = New System.Drawing.Size(37, 40)
        Me.BtnVB.TabIndex = 165
        Me.BtnVB.UseVisualStyleBackColor = True
        '
        'BtnCB
        '
        Me.BtnCB.BackgroundImage = My.Resources.Resources.CB
        Me.BtnCB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCB.Location = New System.Drawing.Point(169, 367)
        Me.BtnCB.Name = "BtnCB"
        Me.BtnCB.Size = New System.Drawing.Size(37, 40)
        Me.BtnCB.TabIndex = 164
        Me.BtnCB.UseVisualStyleBackColor = True
        '
        'BtnXB
        '
        Me.BtnXB.BackgroundImage = My.Resources.Resources.XB
        Me.BtnXB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnXB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnXB.Location = New System.Drawing.Point(130, 367)
        Me.BtnXB.Name = "BtnXB"
        Me.BtnXB.Size = New System.Drawing.Size(37, 40)
        Me.BtnXB.TabIndex = 163
        Me.BtnXB.UseVisualStyleBackColor = True
        '
        'BtnZB
        '
        Me.BtnZB.BackgroundImage = My.Resources.Resources.ZB
        Me.BtnZB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnZB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZB.Location = New System.Drawing.Point(91, 367)
        Me.BtnZB.Name = "BtnZB"
        Me.BtnZB.Size = New System.Drawing.Size(37, 40)
        Me.BtnZB.TabIndex = 162
        Me.BtnZB.UseVisualStyleBackColor = True
        '
        'BtnColonB
        '
        Me.BtnColonB.BackgroundImage = My.Resources.Resources.ColonB
        Me.BtnColonB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnColonB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnColonB.Location = New System.Drawing.Point(420, 325)
        Me.BtnColonB.Name = "BtnColonB"
        Me.BtnColonB.Size = New System.Drawing.Size(37, 40)
        Me.BtnColonB.TabIndex = 161
        Me.BtnColonB.UseVisualStyleBackColor = True
        '
        'BtnLB
        '
        Me.BtnLB.BackgroundImage = My.Resources.Resources.LB
        Me.BtnLB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLB.Location = New System.Drawing.Point(380, 325)
        Me.BtnLB.Name = "BtnLB"
        Me.BtnLB.Size = New System.Drawing.Size(37, 40)
        Me.BtnLB.TabIndex = 160
        Me.BtnLB.UseVisualStyleBackColor = True
        '
        'BtnKB
        '
        Me.BtnKB.BackgroundImage = My.Resources.Resources.KB
        Me.BtnKB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnKB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnKB.Location = New System.Drawing.Point(341, 325)
        Me.BtnKB.Name = "BtnKB"
        Me.BtnKB.Size = New System.Drawing.Size(37, 40)
        Me.BtnKB.TabIndex = 159
        Me.BtnKB.UseVisualStyleBackColor = True
        '
        'BtnJB
        '
        Me.BtnJB.BackgroundImage = My.Resources.Resources.JB
        Me.BtnJB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnJB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJB.Location = New System.Drawing.Point(302, 325)
        Me.BtnJB.Name = "BtnJB"
        Me.BtnJB.Size = New System.Drawing.Size(37, 40)
        Me.BtnJB.TabIndex = 158
        Me.BtnJB.UseVisualStyleBackColor = True
        '
        'BtnHB
        '
        Me.BtnHB.BackgroundImage = My.Resources.Resources.HB
        Me.BtnHB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnHB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHB.Location = New System.Drawing.Point(263, 325)
        Me.BtnHB.Name = "BtnHB"
        Me.BtnHB.Size = New System.Drawing.Size(37, 40)
        Me.BtnHB.TabIndex = 157
        Me.BtnHB.UseVisualStyleBackColor = True
        '
        'BtnGB
        '
        Me.BtnGB.BackgroundImage = My.Resources.Resources.GB
        Me.BtnGB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGB.Location = New System.Drawing.Point(224, 325)
        Me.BtnGB.Name = "BtnGB"
        Me.BtnGB.Size = New System.Drawing.Size(37, 40)
        Me.BtnGB.TabIndex = 156
        Me.BtnGB.UseVisualStyleBackColor = True
        '
        'BtnFB
        '
        Me.BtnFB.BackgroundImage = My.Resources.Resources.FB
        Me.BtnFB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnFB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFB.Location = New System.Drawing.Point(185, 325)
        Me.BtnFB.Name = "BtnFB"
        Me.BtnFB.Size = New System.Drawing.Size(37, 40)
        Me.BtnFB.TabIndex = 155
        Me.BtnFB.UseVisualStyleBackColor = True
        '
        'BtnDB
        '
        Me.BtnDB.BackgroundImage = My.Resources.Resources.DB
        Me.BtnDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDB.Location = New System.Drawing.Point(146, 325)
        Me.BtnDB.Name = "BtnDB"
        Me.BtnDB.Size = New System.Drawing.Size(37, 40)
        Me.BtnDB.TabIndex = 154
        Me.BtnDB.UseVisualStyleBackColor = True
        '
        'BtnSB
        '
        Me.BtnSB.BackgroundImage = My.Resources.Resources.SB
        Me.BtnSB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSB.Location = New System.Drawing.Point(107, 325)
        Me.BtnSB.Name = "BtnSB"
        Me.BtnSB.Size = New System.Drawing.Size(37, 40)
        Me.BtnSB.TabIndex = 153
        Me.BtnSB.UseVisualStyleBackColor = True
        '
        'BtnAB
        '
        Me.BtnAB.BackgroundImage = My.Resources.Resources.AB
        Me.BtnAB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAB.Location = New System.Drawing.Point(69, 325)
        Me.BtnAB.Name = "BtnAB"
        Me.BtnAB.Size = New System.Drawing.Size(37, 40)
        Me.BtnAB.TabIndex = 152
        Me.BtnAB.UseVisualStyleBackColor = True
        '
        'BtnPB
        '
        Me.BtnPB.BackgroundImage = My.Resources.Resources.PB
        Me.BtnPB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPB.Location = New System.Drawing.Point(418, 283)
        Me.BtnPB.Name = "BtnPB"
        Me.BtnPB.Size = New System.Drawing.Size(37, 40)
        Me.BtnPB.TabIndex = 151
        Me.BtnPB.UseVisualStyleBackColor = True
        '
        'BtnOB
        '
        Me.BtnOB.BackgroundImage = My.Resources.Resources.OB
        Me.BtnOB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnOB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOB.Location = New System.Drawing.Point(379, 283)
        Me.BtnOB.Name = "BtnOB"
        Me.BtnOB.Size = New System.Drawing.Size(37, 40)
        Me.BtnOB.TabIndex = 150
        Me.BtnOB.UseVisualStyleBackColor = True
        '
        'BtnIB
        '
        Me.BtnIB.BackgroundImage = My.Resources.Resources.IB
        Me.BtnIB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIB.Location = New System.Drawing.Point(340, 283)
        Me.BtnIB.Name = "BtnIB"
        Me.BtnIB.Size = New System.Drawing.Size(37, 40)
        Me.BtnIB.TabIndex = 149
        Me.BtnIB.UseVisualStyleBackColor = True
        '
        'BtnUB
        '
        Me.BtnUB.BackgroundImage = My.Resources.Resources.UB
        Me.BtnUB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnUB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUB.Location = New System.Drawing.Point(301, 283)
        Me.BtnUB.Name = "BtnUB"
        Me.BtnUB.Size = New System.Drawing.Size(37, 40)
        Me.BtnUB.TabIndex = 148
        Me.BtnUB.UseVisualStyleBackColor = True
        '
        'BtnYB
        '
        Me.BtnYB.BackgroundImage = My.Resources.Resources.YB
        Me.BtnYB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnYB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnYB.Location = New System.Drawing.Point(262, 283)
        Me.BtnYB.Name = "BtnYB"
        Me.BtnYB.Size = New System.Drawing.Size(37, 40)
        Me.BtnYB.TabIndex = 147
        Me.BtnYB.UseVisualStyleBackColor = True
        '
        'BtnTB
        '
        Me.BtnTB.BackgroundImage = My.Resources.Resources.TB
        Me.BtnTB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTB.Location = New System.Drawing.Point(223, 283)
        Me.BtnTB.Name = "BtnTB"
        Me.BtnTB.Size = New System.Drawing.Size(37, 40)
        Me.BtnTB.TabIndex = 146
        Me.BtnTB.UseVisualStyleBackColor = True
        '
        'BtnRB
        '
        Me.BtnRB.BackgroundImage = My.Resources.Resources.RB
        Me.BtnRB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRB.Location = New System.Drawing.Point(184, 283)
        Me.BtnRB.Name = "BtnRB"
        Me.BtnRB.Size = New System.Drawing.Size(37, 40)
        Me.BtnRB.TabIndex = 145
        Me.BtnRB.UseVisualStyleBackColor = True
        '
        'BtnEB
        '
        Me.BtnEB.BackgroundImage = My.Resources.Resources.EB
        Me.BtnEB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEB.Location = New System.Drawing.Point(145, 283)
        Me.BtnEB.Name = "BtnEB"
        Me.BtnEB.Size = New System.Drawing.Size(37, 40)
        Me.BtnEB.TabIndex = 144
        Me.BtnEB.UseVisualStyleBackColor = True
        '
        'BtnWB
        '
        Me.BtnWB.BackgroundImage = My.Resources.Resources.WB
        Me.BtnWB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWB.Location = New System.Drawing.Point(106, 283)
        Me.BtnWB.Name = "BtnWB"
        Me.BtnWB.Size = New System.Drawing.Size(37, 40)
        Me.BtnWB.TabIndex = 143
        Me.BtnWB.UseVisualStyleBackColor = True
        '
        'BtnQB
        '
        Me.BtnQB.BackgroundImage = My.Resources.Resources.QB
        Me.BtnQB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQB.Location = New System.Drawing.Point(67, 283)
        Me.BtnQB.Name = "BtnQB"
        Me.BtnQB.Size = New System.Drawing.Size(37, 40)
        Me.BtnQB.TabIndex = 142
        Me.BtnQB.UseVisualStyleBackColor = True
        '
        'Btn0B
        '
        Me.Btn0B.BackgroundImage = My.Resources.Resources._000B
        Me.Btn0B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn0B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn0B.Location = New System.Drawing.Point(404, 241)
        Me.Btn0B.Name = "Btn0B"
        Me.Btn0B.Size = New System.Drawing.Size(37, 40)
        Me.Btn0B.TabIndex = 141
        Me.Btn0B.UseVisualStyleBackColor = True
        '
        'Btn9B
        '
        Me.Btn9B.BackgroundImage = My.Resources.Resources._009B
        Me.Btn9B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn9B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn9B.Location = New System.Drawing.Point(365, 241)
        Me.Btn9B.Name = "Btn9B"
        Me.Btn9B.Size = New System.Drawing.Size(37, 40)
        Me.Btn9B.TabIndex = 140
        Me.Btn9B.UseVisualStyleBackColor = True
        '
        'Btn8B
        '
        Me.Btn8B.BackgroundImage = My.Resources.Resources._008B
        Me.Btn8B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn8B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn8B.Location = New System.Drawing.Point(326, 241)
        Me.Btn8B.Name = "Btn8B"
        Me.Btn8B.Size = New System.Drawing.Size(37, 40)
        Me.Btn8B.TabIndex = 139
        Me.Btn8B.UseVisualStyleBackColor = True
        '
        'Btn7B
        '
        Me.Btn7B.BackgroundImage = My.Resources.Resources._007B
        Me.Btn7B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn7B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7B.Location = New System.Drawing.Point(287, 241)
        Me.Btn7B.Name = "Btn7B"
        Me.Btn7B.Size = New System.Drawing.Size(37, 40)
        Me.Btn7B.TabIndex = 138
        Me.Btn7B.UseVisualStyleBackColor = True
        '
        'Btn6B
        '
        Me.Btn6B.BackgroundImage = My.Resources.Resources._006B
        Me.Btn6B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn6B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6B.Location = New System.Drawing.Point(248, 241)
        Me.Btn6B.Name = "Btn6B"
        Me.Btn6B.Size = New System.Drawing.Size(37, 40)
        Me.Btn6B.TabIndex = 137
        Me.Btn6B.UseVisualStyleBackColor = True
        '
        'Btn5B
        '
        Me.Btn5B.BackgroundImage = My.Resources.Resources._005B
        Me.Btn5B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn5B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5B.Location = New System.Drawing.Point(209, 241)
        Me.Btn5B.Name = "Btn5B"
        Me.Btn5B.Size = New System.Drawing.Size(37, 40)
        Me.Btn5B.TabIndex = 136
        Me.Btn5B.UseVisualStyleBackColor = True
        '
        'Btn4B
        '
        Me.Btn4B.BackgroundImage = My.Resources.Resources._004B
        Me.Btn4B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn4B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4B.Location = New System.Drawing.Point(170, 241)
        Me.Btn4B.Name = "Btn4B"
        Me.Btn4B.Size = New System.Drawing.Size(37, 40)
        Me.Btn4B.TabIndex = 135
        Me.Btn4B.UseVisualStyleBackColor = True
        '
        'Btn3B
        '
        Me.Btn3B.BackgroundImage = My.Resources.Resources._003B
        Me.Btn3B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn3B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3B.Location = New System.Drawing.Point(131, 241)
        Me.Btn3B.Name = "Btn3B"
        Me.Btn3B.Size = New System.Drawing.Size(37, 40)
        Me.Btn3B.TabIndex = 134
        Me.Btn3B.UseVisualStyleBackColor = True
        '
        'Btn2B
        '
        Me.Btn2B.BackgroundImage = My.Resources.Resources._002B
        Me.Btn2B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn2B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2B.Location = New System.Drawing.Point(92, 241)
        Me.Btn2B.Name = "Btn2B"
        Me.Btn2B.Size = New System.Drawing.Size(37, 40)
        Me.Btn2B.TabIndex = 133
        Me.Btn2B.UseVisualStyleBackColor = True
        '
        'Btn1B
        '
        Me.Btn1B.BackgroundImage = My.Resources.Resources._001B
        Me.Btn1B.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn1B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1B.Location = New System.Drawing.Point(53, 241)
        Me.Btn1B.Name = "Btn1B"
        Me.Btn1B.Size = New System.Drawing.Size(37, 40)
        Me.Btn1B.TabIndex = 132
        Me.Btn1B.UseVisualStyleBackColor = True
        '
        'BtnRightAlt
        '
        Me.BtnRightAlt.BackgroundImage = My.Resources.Resources.RightAlt
        Me.BtnRightAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightAlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightAlt.Location = New System.Drawing.Point(398, 176)
        Me.BtnRightAlt.Name = "BtnRightAlt"
        Me.BtnRightAlt.Size = New System.Drawing.Size(45, 40)
        Me.BtnRightAlt.TabIndex = 70
        Me.BtnRightAlt.UseVisualStyleBackColor = True
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Enter
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnter.Location = New System.Drawing.Point(498, 92)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(74, 40)
        Me.BtnEnter.TabIndex = 60
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'BtnRightCtrl
        '
        Me.BtnRightCtrl.BackgroundImage = My.Resources.Resources.RightCtrl
        Me.BtnRightCtrl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightCtrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightCtrl.Location = New System.Drawing.Point(530, 176)
        Me.BtnRightCtrl.Name = "BtnRightCtrl"
        Me.BtnRightCtrl.Size = New System.Drawing.Size(42, 40)
        Me.BtnRightCtrl.TabIndex = 59
        Me.BtnRightCtrl.UseVisualStyleBackColor = True
        '
        'BtnContextMenu
        '
        Me.BtnContextMenu.BackgroundImage = My.Resources.Resources.Content
        Me.BtnContextMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnContextMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnContextMenu.Location = New System.Drawing.Point(488, 176)
        Me.BtnContextMenu.Name = "BtnContextMenu"
        Me.BtnContextMenu.Size = New System.Drawing.Size(40, 40)
        Me.BtnContextMenu.TabIndex = 58
        Me.BtnContextMenu.UseVisualStyleBackColor = True
        '
        'BtnRightWindow
        '
        Me.BtnRightWindow.BackgroundImage = My.Resources.Resources.Window
        Me.BtnRightWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightWindow.Location = New System.Drawing.Point(445, 176)
        Me.BtnRightWindow.Name = "BtnRightWindow"
        Me.BtnRightWindow.Size = New System.Drawing.Size(41, 40)
        Me.BtnRightWindow.TabIndex = 57
        Me.BtnRightWindow.UseVisualStyleBackColor = True
        '
        'BtnSpace
        '
        Me.BtnSpace.BackgroundImage = My.Resources.Resources.SpaceBar
        Me.BtnSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSpace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSpace.Location = New System.Drawing.Point(151, 176)
        Me.BtnSpace.Name = "BtnSpace"
        Me.BtnSpace.Size = New System.Drawing.Size(245, 40)
        Me.BtnSpace.TabIndex = 56
        Me.BtnSpace.UseVisualStyleBackColor = True
        '
        'BtnLeftAlt
        '
        Me.BtnLeftAlt.BackgroundImage = My.Resources.Resources.LeftAlt
        Me.BtnLeftAlt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftAlt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftAlt.Location = New System.Drawing.Point(105, 176)
        Me.BtnLeftAlt.Name = "BtnLeftAlt"
        Me.BtnLeftAlt.Size = New System.Drawing.Size(44, 40)
        Me.BtnLeftAlt.TabIndex = 55
        Me.BtnLeftAlt.UseVisualStyleBackColor = True
        '
        'BtnLeftWindow
        '
        Me.BtnLeftWindow.BackgroundImage = My.Resources.Resources.Window
        Me.BtnLeftWindow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftWindow.Location = New System.Drawing.Point(58, 176)
        Me.BtnLeftWindow.Name = "BtnLeftWindow"
        Me.BtnLeftWindow.Size = New System.Drawing.Size(45, 40)
        Me.BtnLeftWindow.TabIndex = 54
        Me.BtnLeftWindow.UseVisualStyleBackColor = True
        '
        'BtnLeftCtrl
        '
        Me.BtnLeftCtrl.BackgroundImage = My.Resources.Resources.LeftCtrl
        Me.BtnLeftCtrl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftCtrl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftCtrl.Location = New System.Drawing.Point(13, 176)
        Me.BtnLeftCtrl.Name = "BtnLeftCtrl"
        Me.BtnLeftCtrl.Size = New System.Drawing.Size(43, 40)
        Me.BtnLeftCtrl.TabIndex = 53
        Me.BtnLeftCtrl.UseVisualStyleBackColor = True
        '
        'BtnRightShift
        '
        Me.BtnRightShift.BackgroundImage = My.Resources.Resources.RightShift
        Me.BtnRightShift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightShift.Location = New System.Drawing.Point(481, 134)
        Me.BtnRightShift.Name = "BtnRightShift"
        Me.BtnRightShift.Size = New System.Drawing.Size(91, 40)
        Me.BtnRightShift.TabIndex = 52
        Me.BtnRightShift.UseVisualStyleBackColor = True
        '
        'BtnLeftShift
        '
        Me.BtnLeftShift.BackgroundImage = My.Resources.Resources.LeftShift
        Me.BtnLeftShift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftShift.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftShift.Location = New System.Drawing.Point(13, 134)
        Me.BtnLeftShift.Name = "BtnLeftShift"
        Me.BtnLeftShift.Size = New System.Drawing.Size(76, 40)
        Me.BtnLeftShift.TabIndex = 51
        Me.BtnLeftShift.UseVisualStyleBackColor = True
        '
        'BtnPipe
        '
        Me.BtnPipe.BackgroundImage = My.Resources.Resources.Pipe
        Me.BtnPipe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPipe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPipe.Location = New System.Drawing.Point(535, 50)
        Me.BtnPipe.Name = "BtnPipe"
        Me.BtnPipe.Size = New System.Drawing.Size(37, 40)
        Me.BtnPipe.TabIndex = 50
        Me.BtnPipe.UseVisualStyleBackColor = True
        '
        'BtnBS
        '
        Me.BtnBS.BackgroundImage = My.Resources.Resources.BackSpace
        Me.BtnBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBS.Location = New System.Drawing.Point(521, 8)
        Me.BtnBS.Name = "BtnBS"
        Me.BtnBS.Size = New System.Drawing.Size(51, 40)
        Me.BtnBS.TabIndex = 49
        Me.BtnBS.UseVisualStyleBackColor = True
        '
        'BtnPlus
        '
        Me.BtnPlus.BackgroundImage = My.Resources.Resources.Plus
        Me.BtnPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPlus.Location = New System.Drawing.Point(482, 8)
        Me.BtnPlus.Name = "BtnPlus"
        Me.BtnPlus.Size = New System.Drawing.Size(37, 40)
        Me.BtnPlus.TabIndex = 48
        Me.BtnPlus.UseVisualStyleBackColor = True
        '
        'BtnMinus
        '
        Me.BtnMinus.BackgroundImage = My.Resources.Resources.Minus
        Me.BtnMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinus.Location = New System.Drawing.Point(443, 8)
        Me.BtnMinus.Name = "BtnMinus"
        Me.BtnMinus.Size = New System.Drawing.Size(37, 40)
        Me.BtnMinus.TabIndex = 47
        Me.BtnMinus.UseVisualStyleBackColor = True
        '
        'BtnRightBress
        '
        Me.BtnRightBress.BackgroundImage = My.Resources.Resources.RightBress
        Me.BtnRightBress.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRightBress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRightBress.Location = New System.Drawing.Point(496, 50)
        Me.BtnRightBress.Name = "BtnRightBress"
        Me.BtnRightBress.Size = New System.Drawing.Size(37, 40)
        Me.BtnRightBress.TabIndex = 46
        Me.BtnRightBress.UseVisualStyleBackColor = True
        '
        'BtnLeftBress
        '
        Me.BtnLeftBress.BackgroundImage = My.Resources.Resources.LeftBress
        Me.BtnLeftBress.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLeftBress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLeftBress.Location = New System.Drawing.Point(457, 50)
        Me.BtnLeftBress.Name = "BtnLeftBress"
        Me.BtnLeftBress.Size = New System.Drawing.Size(37, 40)
        Me.BtnLeftBress.TabIndex = 45
        Me.BtnLeftBress.UseVisualStyleBackColor = True
        '
        'BtnQuot
        '
        Me.BtnQuot.BackgroundImage = My.Resources.Resources.Quot
        Me.BtnQuot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQuot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQuot.Location = New System.Drawing.Point(459, 92)
        Me.BtnQuot.Name = "BtnQuot"
        Me.BtnQuot.Size = New System.Drawing.Size(37, 40)
        Me.BtnQuot.TabIndex = 44
        Me.BtnQuot.UseVisualStyleBackColor = True
        '
        'BtnCaps
        '
        Me.BtnCaps.BackgroundImage = My.Resources.Resources.Caps
        Me.BtnCaps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCaps.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCaps.Location = New System.Drawing.Point(14, 92)
        Me.BtnCaps.Name = "BtnCaps"
        Me.BtnCaps.Size = New System.Drawing.Size(53, 40)
        Me.BtnCaps.TabIndex = 43
        Me.BtnCaps.UseVisualStyleBackColor = True
        '
        'BtnTab
        '
        Me.BtnTab.BackgroundImage = My.Resources.Resources.Tab
        Me.BtnTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTab.Location = New System.Drawing.Point(14, 50)
        Me.BtnTab.Name = "BtnTab"
        Me.BtnTab.Size = New System.Drawing.Size(51, 40)
        Me.BtnTab.TabIndex = 42
        Me.BtnTab.UseVisualStyleBackColor = True
        '
        'BtnTiled
        '
        Me.BtnTiled.BackgroundImage = My.Resources.Resources.Tiled
        Me.BtnTiled.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTiled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTiled.Location = New System.Drawing.Point(14, 8)
        Me.BtnTiled.Name = "BtnTiled"
        Me.BtnTiled.Size = New System.Drawing.Size(37, 40)
        Me.BtnTiled.TabIndex = 41
        Me.BtnTiled.UseVisualStyleBackColor = True
        '
        'BtnQueMark
        '
        Me.BtnQueMark.BackgroundImage = My.Resources.Resources.QueMark
        Me.BtnQueMark.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQueMark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQueMark.Location = New System.Drawing.Point(442, 134)
        Me.BtnQueMark.Name = "BtnQueMark"
        Me.BtnQueMark.Size = New System.Drawing.Size(37, 40)
        Me.BtnQueMark.TabIndex = 40
        Me.BtnQueMark.UseVisualStyleBackColor = True
        '
        'BtnGreaterThan
        '
        Me.BtnGreaterThan.BackgroundImage = My.Resources.Resources.GraterThan
        Me.BtnGreaterThan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGreaterThan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGreaterThan.Location = New System.Drawing.Point(403, 134)
        Me.BtnGreaterThan.Name = "BtnGreaterThan"
        Me.BtnGreaterThan.Size = New System.Drawing.Size(37, 40)
        Me.BtnGreaterThan.TabIndex = 39
        Me.BtnGreaterThan.UseVisualStyleBackColor = True
        '
        'BtnLessThan
        '
        Me.BtnLessThan.BackgroundImage = My.Resources.Resources.LessThan
        Me.BtnLessThan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLessThan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLessThan.Location = New System.Drawing.Point(364, 134)
        Me.BtnLessThan.Name = "BtnLessThan"
        Me.BtnLessThan.Size = New System.Drawing.Size(37, 40)
        Me.BtnLessThan.TabIndex = 38
        Me.BtnLessThan.UseVisualStyleBackColor = True
        '
        'BtnM
        '
        Me.BtnM.BackgroundImage = My.Resources.Resources.M
        Me.BtnM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnM.Location = New System.Drawing.Point(325, 134)
        Me.BtnM.Name = "BtnM"
        Me.BtnM.Size = New System.Drawing.Size(37, 40)
        Me.BtnM.TabIndex = 37
        Me.BtnM.UseVisualStyleBackColor = True
        '
        'BtnN
        '
        Me.BtnN.BackgroundImage = My.Resources.Resources.N
        Me.BtnN.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnN.Location = New System.Drawing.Point(286, 134)
        Me.BtnN.Name = "BtnN"
        Me.BtnN.Size = New System.Drawing.Size(37, 40)
        Me.BtnN.TabIndex = 36
        Me.BtnN.UseVisualStyleBackColor = True
        '
        'BtnB
        '
        Me.BtnB.BackgroundImage = My.Resources.Resources.B
        Me.BtnB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnB.Location = New System.Drawing.Point(247, 134)
        Me.BtnB.Name = "BtnB"
        Me.BtnB.Size = New System.Drawing.Size(37, 40)
        Me.BtnB.TabIndex = 35
        Me.BtnB.UseVisualStyleBackColor = True
        '
        'BtnV
        '
        Me.BtnV.BackgroundImage = My.Resources.Resources.V
        Me.BtnV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnV.Location = New System.Drawing.Point(208, 134)
        Me.BtnV.Name = "BtnV"
        Me.BtnV.Size = New System.Drawing.Size(37, 40)
        Me.BtnV.TabIndex = 34
        Me.BtnV.UseVisualStyleBackColor = True
        '
        'BtnC
        '
        Me.BtnC.BackgroundImage = My.Resources.Resources.C
        Me.BtnC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnC.Location = New System.Drawing.Point(169, 134)
        Me.BtnC.Name = "BtnC"
        Me.BtnC.Size = New System.Drawing.Size(37, 40)
        Me.BtnC.TabIndex = 33
        Me.BtnC.UseVisualStyleBackColor = True
        '
        'BtnX
        '
        Me.BtnX.BackgroundImage = My.Resources.Resources.X
        Me.BtnX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnX.Location = New System.Drawing.Point(130, 134)
        Me.BtnX.Name = "BtnX"
        Me.BtnX.Size = New System.Drawing.Size(37, 40)
        Me.BtnX.TabIndex = 32
        Me.BtnX.UseVisualStyleBackColor = True
        '
        'BtnZ
        '
        Me.BtnZ.BackgroundImage = My.Resources.Resources.Z
        Me.BtnZ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZ.Location = New System.Drawing.Point(91, 134)
        Me.BtnZ.Name = "BtnZ"
        Me.BtnZ.Size = New System.Drawing.Size(37, 40)
        Me.BtnZ.TabIndex = 31
        Me.BtnZ.UseVisualStyleBackColor = True
        '
        'BtnColon
        '
        Me.BtnColon.BackgroundImage = My.Resources.Resources.Colon
        Me.BtnColon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnColon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnColon.Location = New System.Drawing.Point(420, 92)
        Me.BtnColon.Name = "BtnColon"
        Me.BtnColon.Size = New System.Drawing.Size(37, 40)
        Me.BtnColon.TabIndex = 30
        Me.BtnColon.UseVisualStyleBackColor = True
        '
        'BtnL
        '
        Me.BtnL.BackgroundImage = My.Resources.Resources.L
        Me.BtnL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnL.Location = New System.Drawing.Point(380, 92)
        Me.BtnL.Name = "BtnL"
        Me.BtnL.Size = New System.Drawing.Size(37, 40)
        Me.BtnL.TabIndex = 29
        Me.BtnL.UseVisualStyleBackColor = True
        '
        'BtnK
        '
        Me.BtnK.BackgroundImage = My.Resources.Resources.K
        Me.BtnK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnK.Location = New System.Drawing.Point(341, 92)
        Me.BtnK.Name = "BtnK"
        Me.BtnK.Size = New System.Drawing.Size(37, 40)
        Me.BtnK.TabIndex = 28
        Me.BtnK.UseVisualStyleBackColor = True
        '
        'BtnJ
        '
        Me.BtnJ.BackgroundImage = My.Resources.Resources.J
        Me.BtnJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnJ.Location = New System.Drawing.Point(302, 92)
        Me.BtnJ.Name = "BtnJ"
        Me.BtnJ.Size = New System.Drawing.Size(37, 40)
        Me.BtnJ.TabIndex = 27
        Me.BtnJ.UseVisualStyleBackColor = True
        '
        'BtnH
        '
        Me.BtnH.BackgroundImage = My.Resources.Resources.H
        Me.BtnH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnH.Location = New System.Drawing.Point(263, 92)
        Me.BtnH.Name = "BtnH"
        Me.BtnH.Size = New System.Drawing.Size(37, 40)
        Me.BtnH.TabIndex = 26
        Me.BtnH.UseVisualStyleBackColor = True
        '
        'BtnG
        '
        Me.BtnG.BackgroundImage = My.Resources.Resources.G
        Me.BtnG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnG.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnG.Location = New System.Drawing.Point(224, 92)
        Me.BtnG.Name = "BtnG"
        Me.BtnG.Size = New System.Drawing.Size(37, 40)
        Me.BtnG.TabIndex = 25
        Me.BtnG.UseVisualStyleBackColor = True
        '
        'BtnF
        '
        Me.BtnF.BackgroundImage = My.Resources.Resources.F
        Me.BtnF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnF.Location = New System.Drawing.Point(185, 92)
        Me.BtnF.Name = "BtnF"
        Me.BtnF.Size = New System.Drawing.Size(37, 40)
        Me.BtnF.TabIndex = 24
        Me.BtnF.UseVisualStyleBackColor = True
        '
        'BtnD
        '
        Me.BtnD.BackgroundImage = My.Resources.Resources.D
        Me.BtnD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnD.Location = New System.Drawing.Point(146, 92)
        Me.BtnD.Name = "BtnD"
        Me.BtnD.Size = New System.Drawing.Size(37, 40)
        Me.BtnD.TabIndex = 23
        Me.BtnD.UseVisualStyleBackColor = True
        '
        'BtnS
        '
        Me.BtnS.BackgroundImage = My.Resources.Resources.S
        Me.BtnS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnS.Location = New System.Drawing.Point(107, 92)
        Me.BtnS.Name = "BtnS"
        Me.BtnS.Size = New System.Drawing.Size(37, 40)
        Me.BtnS.TabIndex = 22
        Me.BtnS.UseVisualStyleBackColor = True
        '
        'BtnA
        '
        Me.BtnA.BackgroundImage = My.Resources.Resources.A
        Me.BtnA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnA.Location = New System.Drawing.Point(69, 92)
        Me.BtnA.Name = "BtnA"
        Me.BtnA.Size = New System.Drawing.Size(37, 40)
        Me.BtnA.TabIndex = 21
        Me.BtnA.UseVisualStyleBackColor = True
        '
        'BtnP
        '
        Me.BtnP.BackgroundImage = My.Resources.Resources.P
        Me.BtnP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnP.Location = New System.Drawing.Point(418, 50)
        Me.BtnP.Name = "BtnP"
        Me.BtnP.Size = New System.Drawing.Size(37, 40)
        Me.BtnP.TabIndex = 20
        Me.BtnP.UseVisualStyleBackColor = True
        '
        'BtnO
        '
        Me.BtnO.BackgroundImage = My.Resources.Resources.O
        Me.BtnO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnO.Location = New System.Drawing.Point(379, 50)
        Me.BtnO.Name = "BtnO"
        Me.BtnO.Size = New System.Drawing.Size(37, 40)
        Me.BtnO.TabIndex = 19
        Me.BtnO.UseVisualStyleBackColor = True
        '
        'BtnI
        '
        Me.BtnI.BackgroundImage = My.Resources.Resources.I
        Me.BtnI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnI.Location = New System.Drawing.Point(340, 50)
        Me.BtnI.Name = "BtnI"
        Me.BtnI.Size = New System.Drawing.Size(37, 40)
        Me.BtnI.TabIndex = 18
        Me.BtnI.UseVisualStyleBackColor = True
        '
        'BtnU
        '
        Me.BtnU.BackgroundImage = My.Resources.Resources.U
        Me.BtnU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnU.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnU.Location = New System.Drawing.Point(301, 50)
        Me.BtnU.Name = "BtnU"
        Me.BtnU.Size = New System.Drawing.Size(37, 40)
        Me.BtnU.TabIndex = 17
        Me.BtnU.UseVisualStyleBackColor = True
        '
        'BtnY
        '
        Me.BtnY.BackgroundImage = My.Resources.Resources.Y
        Me.BtnY.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnY.Location = New System.Drawing.Point(262, 50)
        Me.BtnY.Name = "BtnY"
        Me.BtnY.Size = New System.Drawing.Size(37, 40)
        Me.BtnY.TabIndex = 16
        Me.BtnY.UseVisualStyleBackColor = True
        '
        'BtnT
        '
        Me.BtnT.BackgroundImage = My.Resources.Resources.T
        Me.BtnT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnT.Location = New System.Drawing.Point(223, 50)
        Me.BtnT.Name = "BtnT"
        Me.BtnT.Size = New System.Drawing.Size(37, 40)
        Me.BtnT.TabIndex = 15
        Me.BtnT.UseVisualStyleBackColor = True
        '
        'BtnR
        '
        Me.BtnR.BackgroundImage = My.Resources.Resources.R
        Me.BtnR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnR.Location = New System.Drawing.Point(184, 50)
        Me.BtnR.Name = "BtnR"
        Me.BtnR.Size = New System.Drawing.Size(37, 40)
        Me.BtnR.TabIndex = 14
        Me.BtnR.UseVisualStyleBackColor = True
        '
        'BtnE
        '
        Me.BtnE.BackgroundImage = My.Resources.Resources.E
        Me.BtnE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnE.Location = New System.Drawing.Point(145, 50)
        Me.BtnE.Name = "BtnE"
        Me.BtnE.Size = New System.Drawing.Size(37, 40)
        Me.BtnE.TabIndex = 13
        Me.BtnE.UseVisualStyleBackColor = True
        '
        'BtnW
        '
        Me.BtnW.BackgroundImage = My.Resources.Resources.W
        Me.BtnW.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnW.Location = New System.Drawing.Point(106, 50)
        Me.BtnW.Name = "BtnW"
        Me.BtnW.Size = New System.Drawing.Size(37, 40)
        Me.BtnW.TabIndex = 12
        Me.BtnW.UseVisualStyleBackColor = True
        '
        'BtnQ
        '
        Me.BtnQ.BackgroundImage = My.Resources.Resources.Q
        Me.BtnQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQ.Location = New System.Drawing.Point(67, 50)
        Me.BtnQ.Name = "BtnQ"
        Me.BtnQ.Size = New System.Drawing.Size(37, 40)
        Me.BtnQ.TabIndex = 11
        Me.BtnQ.UseVisualStyleBackColor = True
        '
        'Btn0
        '
        Me.Btn0.BackgroundImage = My.Resources.Resources._000
        Me.Btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn0.Location = New System.Drawing.Point(404, 8)
        Me.Btn0.Name = "Btn0"
        Me.Btn0.Size = New System.Drawing.Size(37, 40)
        Me.Btn0.TabIndex = 10
        Me.Btn0.UseVisualStyleBackColor = True
        '
        'Btn9
        '
        Me.Btn9.BackgroundImage = My.Resources.Resources._009
        Me.Btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn9.Location = New System.Drawing.Point(365, 8)
        Me.Btn9.Name = "Btn9"
        Me.Btn9.Size = New System.Drawing.Size(37, 40)
        Me.Btn9.TabIndex = 9
        Me.Btn9.UseVisualStyleBackColor = True
        '
        'Btn8
        '
        Me.Btn8.BackgroundImage = My.Resources.Resources._008
        Me.Btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn8.Location = New System.Drawing.Point(326, 8)
        Me.Btn8.Name = "Btn8"
        Me.Btn8.Size = New System.Drawing.Size(37, 40)
        Me.Btn8.TabIndex = 8
        Me.Btn8.UseVisualStyleBackColor = True
        '
        'Btn7
        '
        Me.Btn7.BackgroundImage = My.Resources.Resources._007
        Me.Btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn7.Location = New System.Drawing.Point(287, 8)
        Me.Btn7.Name = "Btn7"
        Me.Btn7.Size = New System.Drawing.Size(37, 40)
        Me.Btn7.TabIndex = 7
        Me.Btn7.UseVisualStyleBackColor = True
        '
        'Btn6
        '
        Me.Btn6.BackgroundImage = My.Resources.Resources._006
        Me.Btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn6.Location = New System.Drawing.Point(248, 8)
        Me.Btn6.Name = "Btn6"
        Me.Btn6.Size = New System.Drawing.Size(37, 40)
        Me.Btn6.TabIndex = 6
        Me.Btn6.UseVisualStyleBackColor = True
        '
        'Btn5
        '
        Me.Btn5.BackgroundImage = My.Resources.Resources._005
        Me.Btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn5.Location = New System.Drawing.Point(209, 8)
        Me.Btn5.Name = "Btn5"
        Me.Btn5.Size = New System.Drawing.Size(37, 40)
        Me.Btn5.TabIndex = 5
        Me.Btn5.UseVisualStyleBackColor = True
        '
        'Btn4
        '
        Me.Btn4.BackgroundImage = My.Resources.Resources._004
        Me.Btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn4.Location = New System.Drawing.Point(170, 8)
        Me.Btn4.Name = "Btn4"
        Me.Btn4.Size = New System.Drawing.Size(37, 40)
        Me.Btn4.TabIndex = 4
        Me.Btn4.UseVisualStyleBackColor = True
        '
        'Btn3
        '
        Me.Btn3.BackgroundImage = My.Resources.Resources._003
        Me.Btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn3.Location = New System.Drawing.Point(131, 8)
        Me.Btn3.Name = "Btn3"
        Me.Btn3.Size = New System.Drawing.Size(37, 40)
        Me.Btn3.TabIndex = 3
        Me.Btn3.UseVisualStyleBackColor = True
        '
        'Btn2
        '
        Me.Btn2.BackgroundImage = My.Resources.Resources._002
        Me.Btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn2.Location = New System.Drawing.Point(92, 8)
        Me.Btn2.Name = "Btn2"
        Me.Btn2.Size = New System.Drawing.Size(37, 40)
        Me.Btn2.TabIndex = 2
        Me.Btn2.UseVisualStyleBackColor = True
        '
        'Btn1
        '
        Me.Btn1.BackgroundImage = My.Resources.Resources._001
        Me.Btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1.Location = New System.Drawing.Point(53, 8)
        Me.Btn1.Name = "Btn1"
        Me.Btn1.Size = New System.Drawing.Size(37, 40)
        Me.Btn1.TabIndex = 1
        Me.Btn1.UseVisualStyleBackColor = True
        '
        'ImageCollectionForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.BtnRightAltB)
        Me.Controls.Add(Me.BtnEnterB)
        Me.Controls.Add(Me.BtnRightCtrlB)
        Me.Controls.Add(Me.BtnContextMenuB)
        Me.Controls.Add(Me.BtnRightWindowB)
        Me.Controls.Add(Me.BtnSpaceB)
        Me.Controls.Add(Me.BtnLeftAltB)
        Me.Controls.Add(Me.BtnLeftWindowB)
        Me.Controls.Add(Me.BtnLeftCtrlB)
        Me.Controls.Add(Me.BtnRightShiftB)
        Me.Controls.Add(Me.BtnLeftShiftB)
        Me.Controls.Add(Me.BtnPipeB)
        Me.Controls.Add(Me.BtnBSB)
        Me.Controls.Add(Me.BtnPlusB)
        Me.Controls.Add(Me.BtnMinusB)
        Me.Controls.Add(Me.BtnRightBressB)
        Me.Controls.Add(Me.BtnLeftBressB)
        Me.Controls.Add(Me.BtnQuotB)
        Me.Controls.Add(Me.BtnCapsB)
        Me.Controls.Add(Me.BtnTabB)
        Me.Controls.Add(Me.BtnTiledB)
        Me.Controls.Add(Me.BtnQueMarkB)
        Me.Controls.Add(Me.BtnGreaterThanB)
        Me.Controls.Add(Me.BtnLessThanB)
        Me.Controls.Add(Me.BtnMB)
        Me.Controls.Add(Me.BtnNB)
        Me.Controls.Add(Me.BtnBB)
        Me.Controls.Add(Me.BtnVB)
        Me.Controls.Add(Me.BtnCB)
        Me.Controls.Add(Me.BtnXB)
        Me.Controls.Add(Me.BtnZB)
        Me.Controls.Add(Me.BtnColonB)
        Me.Controls.Add(Me.BtnLB)
        Me.Controls.Add(Me.BtnKB)
        Me.Controls.Add(Me.BtnJB)
        Me.Controls.Add(Me.BtnHB)
        Me.Controls.Add(Me.BtnGB)
        Me.Controls.Add(Me.BtnFB)
        Me.Controls.Add(Me.BtnDB)
        Me.Controls.Add(Me.BtnSB)
        Me.Controls.Add(Me.BtnAB)
        Me.Controls.Add(Me.BtnPB)
        Me.Controls.Add(Me.BtnOB)
        Me.Controls.Add(Me.BtnIB)
        Me.Controls.Add(Me.BtnUB)
        Me.Controls.Add(Me.BtnYB)
        Me.Controls.Add(Me.BtnTB)
        Me.Controls.Add(Me.BtnRB)
        Me.Controls.Add(Me.BtnEB)
        Me.Controls.Add(Me.BtnWB)
        Me.Controls.Add(Me.BtnQB)
        Me.Controls.Add(Me.Btn0B)
        Me.Controls.Add(Me.Btn9B)
        Me.Controls.Add(Me.Btn8B)
        Me.Controls.Add(Me.Btn7B)
        Me.Controls.Add(Me.Btn6B)
        Me.Controls.Add(Me.Btn5B)
        Me.Controls.Add(Me.Btn4B)
        Me.Controls.Add(Me.Btn3B)
        Me.Controls.Add(Me.Btn2B)
        Me.Controls.Add(Me.Btn1B)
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
        Me.Name = "ImageCollectionForm1"
        Me.Text = "ImageCollectionForm"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn1 As System.Windows.Forms.Button
    Friend WithEvents Btn2 As System.Windows.Forms.Button
    Friend WithEvents Btn3 As System.Windows.Forms.Button
    Friend WithEvents Btn4 As System.Windows.Forms.Button
    Friend WithEvents Btn5 As System.Windows.Forms.Button
    Friend WithEvents Btn6 As System.Windows.Forms.Button
    Friend WithEvents Btn7 As System.Windows.Forms.Button
    Friend WithEvents Btn8 As System.Windows.Forms.Button
    Friend WithEvents Btn9 As System.Windows.Forms.Button
    Friend WithEvents Btn0 As System.Windows.Forms.Button
    Friend WithEvents BtnP As System.Windows.Forms.Button
    Friend WithEvents BtnO As System.Windows.Forms.Button
    Friend WithEvents BtnI As System.Windows.Forms.Button
    Friend WithEvents BtnU As System.Windows.Forms.Button
    Friend WithEvents BtnY As System.Windows.Forms.Button
    Friend WithEvents BtnT As System.Windows.Forms.Button
    Friend WithEvents BtnR As System.Windows.Forms.Button
    Friend WithEvents BtnE As System.Windows.Forms.Button
    Friend WithEvents BtnW As System.Windows.Forms.Button
    Friend WithEvents BtnQ As System.Windows.Forms.Button
    Friend WithEvents BtnColon As System.Windows.Forms.Button
    Friend WithEvents BtnL As System.Windows.Forms.Button
    Friend WithEvents BtnK As System.Windows.Forms.Button
    Friend WithEvents BtnJ As System.Windows.Forms.Button
    Friend WithEvents BtnH As System.Windows.Forms.Button
    Friend WithEvents BtnG As System.Windows.Forms.Button
    Friend WithEvents BtnF As System.Windows.Forms.Button
    Friend WithEvents BtnD As System.Windows.Forms.Button
    Friend WithEvents BtnS As System.Windows.Forms.Button
    Friend WithEvents BtnA As System.Windows.Forms.Button
    Friend WithEvents BtnQueMark As System.Windows.Forms.Button
    Friend WithEvents BtnGreaterThan As System.Windows.Forms.Button
    Friend WithEvents BtnLessThan As System.Windows.Forms.Button
    Friend WithEvents BtnM As System.Windows.Forms.Button
    Friend WithEvents BtnN As System.Windows.Forms.Button
    Friend WithEvents BtnB As System.Windows.Forms.Button
    Friend WithEvents BtnV As System.Windows.Forms.Button
    Friend WithEvents BtnC As System.Windows.Forms.Button
    Friend WithEvents BtnX As System.Windows.Forms.Button
    Friend WithEvents BtnZ As System.Windows.Forms.Button
    Friend WithEvents BtnPipe As System.Windows.Forms.Button
    Friend WithEvents BtnBS As System.Windows.Forms.Button
    Friend WithEvents BtnPlus As System.Windows.Forms.Button
    Friend WithEvents BtnMinus As System.Windows.Forms.Button
    Friend WithEvents BtnRightBress As System.Windows.Forms.Button
    Friend WithEvents BtnLeftBress As System.Windows.Forms.Button
    Friend WithEvents BtnQuot As System.Windows.Forms.Button
    Friend WithEvents BtnCaps As System.Windows.Forms.Button
    Friend WithEvents BtnTab As System.Windows.Forms.Button
    Friend WithEvents BtnTiled As System.Windows.Forms.Button
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnRightCtrl As System.Windows.Forms.Button
    Friend WithEvents BtnContextMenu As System.Windows.Forms.Button
    Friend WithEvents BtnRightWindow As System.Windows.Forms.Button
    Friend WithEvents BtnSpace As System.Windows.Forms.Button
    Friend WithEvents BtnLeftAlt As System.Windows.Forms.Button
    Friend WithEvents BtnLeftWindow As System.Windows.Forms.Button
    Friend WithEvents BtnLeftCtrl As System.Windows.Forms.Button
    Friend WithEvents BtnRightShift As System.Windows.Forms.Button
    Friend WithEvents BtnLeftShift As System.Windows.Forms.Button
    Friend WithEvents BtnRightAlt As System.Windows.Forms.Button
    Friend WithEvents BtnRightAltB As System.Windows.Forms.Button
    Friend WithEvents BtnEnterB As System.Windows.Forms.Button
    Friend WithEvents BtnRightCtrlB As System.Windows.Forms.Button
    Friend WithEvents BtnContextMenuB As System.Windows.Forms.Button
    Friend WithEvents BtnRightWindowB As System.Windows.Forms.Button
    Friend WithEvents BtnSpaceB As System.Windows.Forms.Button
    Friend WithEvents BtnLeftAltB As System.Windows.Forms.Button
    Friend WithEvents BtnLeftWindowB As System.Windows.Forms.Button
    Friend WithEvents BtnLeftCtrlB As System.Windows.Forms.Button
    Friend WithEvents BtnRightShiftB As System.Windows.Forms.Button
    Friend WithEvents BtnLeftShiftB As System.Windows.Forms.Button
    Friend WithEvents BtnPipeB As System.Windows.Forms.Button
    Friend WithEvents BtnBSB As System.Windows.Forms.Button
    Friend WithEvents BtnPlusB As System.Windows.Forms.Button
    Friend WithEvents BtnMinusB As System.Windows.Forms.Button
    Friend WithEvents BtnRightBressB As System.Windows.Forms.Button
    Friend WithEvents BtnLeftBressB As System.Windows.Forms.Button
    Friend WithEvents BtnQuotB As System.Windows.Forms.Button
    Friend WithEvents BtnCapsB As System.Windows.Forms.Button
    Friend WithEvents BtnTabB As System.Windows.Forms.Button
    Friend WithEvents BtnTiledB As System.Windows.Forms.Button
    Friend WithEvents BtnQueMarkB As System.Windows.Forms.Button
    Friend WithEvents BtnGreaterThanB As System.Windows.Forms.Button
    Friend WithEvents BtnLessThanB As System.Windows.Forms.Button
    Friend WithEvents BtnMB As System.Windows.Forms.Button
    Friend WithEvents BtnNB As System.Windows.Forms.Button
    Friend WithEvents BtnBB As System.Windows.Forms.Button
    Friend WithEvents BtnVB As System.Windows.Forms.Button
    Friend WithEvents BtnCB As System.Windows.Forms.Button
    Friend WithEvents BtnXB As System.Windows.Forms.Button
    Friend WithEvents BtnZB As System.Windows.Forms.Button
    Friend WithEvents BtnColonB As System.Windows.Forms.Button
    Friend WithEvents BtnLB As System.Windows.Forms.Button
    Friend WithEvents BtnKB As System.Windows.Forms.Button
    Friend WithEvents BtnJB As System.Windows.Forms.Button
    Friend WithEvents BtnHB As System.Windows.Forms.Button
    Friend WithEvents BtnGB As System.Windows.Forms.Button
    Friend WithEvents BtnFB As System.Windows.Forms.Button
    Friend WithEvents BtnDB As System.Windows.Forms.Button
    Friend WithEvents BtnSB As System.Windows.Forms.Button
    Friend WithEvents BtnAB As System.Windows.Forms.Button
    Friend WithEvents BtnPB As System.Windows.Forms.Button
    Friend WithEvents BtnOB As System.Windows.Forms.Button
    Friend WithEvents BtnIB As System.Windows.Forms.Button
    Friend WithEvents BtnUB As System.Windows.Forms.Button
    Friend WithEvents BtnYB As System.Windows.Forms.Button
    Friend WithEvents BtnTB As System.Windows.Forms.Button
    Friend WithEvents BtnRB As System.Windows.Forms.Button
    Friend WithEvents BtnEB As System.Windows.Forms.Button
    Friend WithEvents BtnWB As System.Windows.Forms.Button
    Friend WithEvents BtnQB As System.Windows.Forms.Button
    Friend WithEvents Btn0B As System.Windows.Forms.Button
    Friend WithEvents Btn9B As System.Windows.Forms.Button
    Friend WithEvents Btn8B As System.Windows.Forms.Button
    Friend WithEvents Btn7B As System.Windows.Forms.Button
    Friend WithEvents Btn6B As System.Windows.Forms.Button
    Friend WithEvents Btn5B As System.Windows.Forms.Button
    Friend WithEvents Btn4B As System.Windows.Forms.Button
    Friend WithEvents Btn3B As System.Windows.Forms.Button
    Friend WithEvents Btn2B As System.Windows.Forms.Button
    Friend WithEvents Btn1B As System.Windows.Forms.Button
End Class
