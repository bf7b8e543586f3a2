' Stand-in for the enums of the Windows-only ActiveX skinning control: only the members that
' FormDemo names. AxSkinFramework looks each member's name up in the loaded skin file.
Namespace XtremeSkinFramework
    Public Enum XTPColorManagerColor
        XPCOLOR_3DFACE
    End Enum

    Public Enum SKINDIALOGSTYLE
        xtpSkinDialogTab
    End Enum
End Namespace
