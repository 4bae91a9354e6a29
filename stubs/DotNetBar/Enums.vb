' Stand-in for DevComponents.DotNetBar: the enumerations its callers name.
Public Enum eCornerType
    Square
End Enum

''' <summary>
''' Lists only three styles, while DotNetBar's enumeration also has others, such as Office2003.
''' </summary>
Public Enum eDotNetBarStyle
    Office2007
    Office2010
    Metro
End Enum

Public Enum eStyle
    Office2007Blue
End Enum

Public Enum eButtonStyle
    [Default]
    ImageAndText
End Enum

Public Enum eButtonColor
    Office2007WithBackground
    BlueWithBackground
    Orange
    OrangeWithBackground
End Enum

Public Enum eButtonImageListSelection
    NotSet
    All
    DefaultSize
    ImageSize16x16
    Small16
End Enum

Public Enum eImagePosition
    Left
    Top
End Enum

Public Enum eItemAlignment
    Near
    Center
    Far
End Enum

Public Enum eOrientation
    Horizontal
    Vertical
End Enum

Public Enum eHorizontalItemsAlignment
    Left
    Right
End Enum

Public Enum eHotTrackingStyle
    [Default]
    Image
End Enum

Public Enum eRibbonTabGroupColor
    [Default]
    Green
    Pink
    Purple
    Red
    Teal
End Enum

Public Enum eStyleBorderType
    None
    Solid
End Enum

Public Enum eStyleTextAlignment
    Near
    Center
End Enum

Public Enum eTooltipColor
    Office2003
    Blue
End Enum
