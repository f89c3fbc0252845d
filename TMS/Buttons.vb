Namespace TMS.GUI.Control

    ''' <summary>The colour scheme a designer picks for a button (each name once; VB ignores case).</summary>
    Public Enum buttonColor
        ''' <summary>
        ''' Members are numbered from 0 in declaration order (Add = 0, AddColor = 1, and so on), so
        ''' inserting or reordering a member renumbers every member after it and changes any choice
        ''' kept as a number rather than by name.
        ''' </summary>
        Add
        AddColor
        all
        Allot
        Approve
        baseColor
        bcGray
        bcOther
        bDefalutBotton
        bDefaultColor
        Black
        Black2
        blackOne
        BlackWhile
        Blank
        Blue
        blue_big
        BlueButton
        BlueColor
        Bottom
        btnAdd
        btnblack
        btnblue
        btnDefault
        btnDefault1
        btnDefault2
        BtnGreen
        BtnSilver
        BtnWhite
        btnYELLOWJD
        ButtonColor2
        ButtonColor3
        ButtonColor4
        ButtonColor5
        ByStyle
        Cancel
        care
        Chartreuse
        classBlue
        clear
        Close
        CloseColor
        color01
        color02
        color04
        color06
        ColorFour
        ColorThree
        ColorTwo
        common
        Confirm
        Copying
        crew
        Custom
        Cyan
        danger
        Dark
        darkBlack
        DarkGray
        ''' <summary>
        ''' The brackets only escape the keyword Default; code still writes the member as
        ''' buttonColor.Default.
        ''' </summary>
        [Default]
        default_blue
        default_color
        Default_Color1
        Default_Color2
        Default_Color3
        Default_Color4
        Default_Color5
        Default_Color7
        Default_Color8
        Default_NoBackColor
        DefaultButtonColor
        DefaultColor
        Delete
        DeleteButtonColor
        DeleteColor
        detail
        DisEnable
        DodgerBlue
        Edit
        ''' <summary>
        ''' Bracketed for the same reason: Exit is a VB keyword.
        ''' </summary>
        [Exit]
        F
        Fan
        FB
        FG
        GoldBrown
        Gps
        Gray
        gray_big
        Graywhite
        Green
        Green2
        GreenBlue
        GreenButtonColor
        GreenCommission
        ''' <summary>
        ''' grey and Gray can both exist because they differ in spelling, not only in case.
        ''' </summary>
        grey
        Heise
        hours
        Info
        lightblue
        Little_Dog
        MatchButton
        Minus
        minute
        none
        Normal
        Orange
        origin
        originAndWhite
        Other
        others
        Pink
        Primary
        primary_blue
        PrimaryButtonColor
        Purple
        Query
        Red
        red_big
        Refresh
        refreshButton
        reset
        ResetButton
        Revoke
        Save
        SaveButton
        SaveColor
        saveString
        search
        SearchButton
        seconds
        Silver
        skyblue
        Succeed
        Success
        SuccessButtonColor
        teal
        teelblue
        TMS
        tmsColor
        Transparent
        Turquoise
        Undefined
        UnExportButton
        UnRecommendButton
        UnSave
        Warning
        white
        whiteButton
        WhiteColor
        Window
        X
        Yellow
        Yuanbai
        暖黑
        橙色
        浅绿
        白色
        绿色
        菊紫
        蓝色
        黄色
        黑
        黑色
    End Enum

    ''' <summary>Base of the framework buttons; ButtonColor is the designer's colour choice.</summary>
    Public Class CButton
        Inherits DevExpress.XtraEditors.SimpleButton
        ''' <summary>
        ''' The enum type is written fully qualified because inside this class the name buttonColor
        ''' would resolve to this very property, since VB ignores case; an unset value is 0, the
        ''' first member Add, and nothing in CButton reads it.
        ''' </summary>
        Public Property ButtonColor As Global.TMS.GUI.Control.buttonColor
    End Class

    ''' <summary>
    ''' Like each button class below, it adds no members and differs from CButton only by its type.
    ''' </summary>
    Public Class CSaveButton
        Inherits CButton
    End Class

    Public Class CAddButton
        Inherits CButton
    End Class

    Public Class CDeleteButton
        Inherits CButton
    End Class

    Public Class CCancelButton
        Inherits CButton
    End Class

    Public Class CCloseButton
        Inherits CButton
    End Class

    Public Class CConfirmButton
        Inherits CButton
    End Class

    Public Class CSearchButton
        Inherits CButton
    End Class

    Public Class CRefreshButton
        Inherits CButton
    End Class

    Public Class CResetButton
        Inherits CButton
    End Class

    Public Class CApproveButton
        Inherits CButton
    End Class

    Public Class CPrintButton
        Inherits CButton
    End Class

    Public Class CRevokeButton
        Inherits CButton
    End Class

    Public Class CEditButton
        Inherits CButton
    End Class

    ''' <summary>
    ''' Derives from the DevExpress drop-down button, not from CButton, so it has no ButtonColor.
    ''' </summary>
    Public Class CDropDownButton
        Inherits DevExpress.XtraEditors.DropDownButton
    End Class

End Namespace
