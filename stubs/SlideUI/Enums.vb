' Stand-in for the outside SlideUI control library: the enum values that Pizza Collection names.

Public Enum UITransitions
    None
    SlideToRight
    FadeIn
    FadeOut
End Enum

Public Enum UIBackgroundImageDisplayModes
    Center
    Tile
End Enum

Public Enum VerticalAlignment
    Top
    Center
End Enum

Public Enum ShadowPositions
    DownRight
End Enum

Public Enum UIColorSchemes
    Black
End Enum

Public Enum UIColorSchemesCustom
    Light
    Red_Black
End Enum

Public Enum UIListItemIconPosition
    Left_Top
End Enum

Public Enum UIListItemStyle
    Plain
End Enum

Public Enum UISlideDirections
    Up
End Enum
