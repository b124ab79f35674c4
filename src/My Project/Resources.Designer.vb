Option Strict On
Option Explicit On

Namespace My.Resources

    'A strongly-typed resource module for looking up the images in Resources.resx. All of them
    'are blank placeholders for the missing art.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        'Returns the cached ResourceManager instance used by this module.
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("JalvoNor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property A() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("A", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BackSpace() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BackSpace", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BackSpaceB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BackSpaceB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BackSpaceR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BackSpaceR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BasicRowBG1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BasicRowBG1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BubblesInstructionsBG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BubblesInstructionsBG", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property C() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("C", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Caps() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Caps", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CapsB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CapsB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CapsR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CapsR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloseBubbles() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloseBubbles", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloseButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloseButton", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloseClouds() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloseClouds", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudImage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudImage", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudsInstructionsBG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudsInstructionsBG", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudMissed0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudMissed0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudMissed1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudMissed1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudMissed2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudMissed2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudMissed3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudMissed3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudMissed4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudMissed4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudMissed5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudMissed5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudMissed6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudMissed6", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloudSelectedImage() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloudSelectedImage", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Colon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Colon", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ColonB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ColonB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ColonR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ColonR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Content() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Content", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property D() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("D", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property E() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("E", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ER() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ER", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Enter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Enter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EnterB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EnterB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EnterR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EnterR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ergonomics1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ergonomics1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ergonomics2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ergonomics2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ergonomics3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ergonomics3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ergonomics4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ergonomics4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ergonomics5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ergonomics5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property F() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GameOver() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GameOver", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GraterThan() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GraterThan", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GraterThanB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GraterThanB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GraterThanR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GraterThanR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property H() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("H", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property I() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("I", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InstituteLabelOnBubbles() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("InstituteLabelOnBubbles", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InstituteLabelOnMenuForm1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("InstituteLabelOnMenuForm1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InstituteLabelOnWordTris() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("InstituteLabelOnWordTris", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InstituteLogo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("InstituteLogo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property J() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("J", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JalvoNor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JalvoNor", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property K() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("K", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("KR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L0FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L0FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L10FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L10FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L1FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L1FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L2FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L2FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L3FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L3FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L4FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L4FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L5FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L5FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L6FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L6FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L7FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L7FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L8FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L8FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L9FingerIndigator() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L9FingerIndigator", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftAlt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftAlt", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftAltB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftAltB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftAltR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftAltR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftBress() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftBress", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftBressB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftBressB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftBressR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftBressR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftCtrl() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftCtrl", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftCtrlB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftCtrlB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftCtrlR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftCtrlR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftShift() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftShift", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftShiftB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftShiftB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LeftShiftR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LeftShiftR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LessThan() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LessThan", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LessThanB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LessThanB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LessThanR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LessThanR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property M() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("M", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Minus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Minus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MinusB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MinusB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MinusR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MinusR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Missed0() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Missed0", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Missed1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Missed1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Missed2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Missed2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Missed3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Missed3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Missed4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Missed4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Missed5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Missed5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Missed6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Missed6", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property N() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("N", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property O() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("O", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property P() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("P", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pipe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pipe", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PipeB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PipeB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PipeR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PipeR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Plus() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Plus", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlusB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlusB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PlusR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PlusR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Q() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Q", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QueMark() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QueMark", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QueMarkB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QueMarkB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QueMarkR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QueMarkR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Quot() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Quot", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuotB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuotB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property QuotR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("QuotR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Right() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Right", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightAlt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightAlt", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightAltB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightAltB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightAltR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightAltR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightBress() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightBress", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightBressB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightBressB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightBressR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightBressR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightCtrl() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightCtrl", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightCtrlB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightCtrlB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightCtrlR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightCtrlR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightShift() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightShift", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightShiftB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightShiftB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RightShiftR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RightShiftR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property S() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("S", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SaveAsBtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SaveAsBtn", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SpaceBar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SpaceBar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SpaceBarB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SpaceBarB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SpaceBarR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SpaceBarR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property T() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("T", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tab() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tab", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TabB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TabB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TabR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TabR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tiled() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Tiled", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TiledB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TiledB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TiledR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TiledR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TipsTypingTest() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TipsTypingTest", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchTypingBasic1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchTypingBasic1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchTypingBasic2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchTypingBasic2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchTypingBasic3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchTypingBasic3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchTypingBasic4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchTypingBasic4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TouchTypingBasic5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TouchTypingBasic5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property U() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("U", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property UR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property V() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("V", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("VR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property W() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("W", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WelneZo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WelneZo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Window() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Window", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WordTrisBlackBar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WordTrisBlackBar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WordTrisInstructionBG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WordTrisInstructionBG", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WordTrisWhiteBar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WordTrisWhiteBar", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property X() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("X", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("XB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("XR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Y() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Y", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property YB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("YB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property YR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("YR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Z() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Z", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZB() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ZB", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ZR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _00() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("00", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _000() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("000", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _000B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("000B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _000R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("000R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("001", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0010() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0010", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _00100() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("00100", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("001B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _001R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("001R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("002", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0020() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0020", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("002B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _002R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("002R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _003() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("003", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0030() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0030", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _003B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("003B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _003R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("003R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _004() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("004", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0040() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0040", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _004B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("004B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _004R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("004R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _005() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("005", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0050() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0050", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _005B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("005B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _005R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("005R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _006() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("006", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0060() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0060", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _006B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("006B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _006R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("006R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _007() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("007", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0070() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0070", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _007B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("007B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _007R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("007R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _008() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("008", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0080() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0080", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _008B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("008B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _008R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("008R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _009() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("009", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _0090() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("0090", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _009B() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("009B", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _009R() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("009R", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _OR() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OR", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property menuOptinBg1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("menuOptinBg1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property menuOptinLockedBG1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("menuOptinLockedBG1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paragraphDrillBg1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paragraphDrillBg1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paragraphInstructionBG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paragraphInstructionBG", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property saveBtn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("saveBtn", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wordDrillBg1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wordDrillBg1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
