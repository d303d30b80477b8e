' Stand-in for the InputMan controls: the enumerations the forms name. Most only decorate (spin and
' drop-down buttons, alignment); the controls store them. AlignHorizontal sets the text alignment,
' and every KeyActions member (or the number 1) given to Shortcuts.Add moves to the next control.

''' <summary>Where a spin or drop-down button sits.</summary>
Public Enum ButtonPosition
    [Default] = 0
    Auto
    BothVertical
    Inside
    Left
    Near
    None
    Normal
    Outside
    Right
    RightInside
    RightSide
    RightTop
End Enum

''' <summary>When a spin or drop-down button shows. Allways is the spelling some forms use.</summary>
Public Enum Visibility
    [Default] = 0
    Allways
    Always
    Auto
    Automatic
    Hidden
    HideIfParentActive
    NotShown
    Show
    Visible
    WhenHasFocus
End Enum

''' <summary>Horizontal text alignment: Near/Left, Far/Right, Center.</summary>
Public Enum AlignHorizontal
    Near = 0
    Left = 0
    Far = 1
    Right = 1
    Center = 2
End Enum

''' <summary>Vertical text alignment (a single-line box shows it centred whatever the value).</summary>
Public Enum AlignVertical
    Center = 0
    Middle = 0
    Bottom = 2
End Enum

''' <summary>What a shortcut key does. Each member, like the number 1, moves to the next control.</summary>
Public Enum KeyActions
    NextControl = 1
    FocusNext
    FocusNextControl
    MoveToNextChildControl
    MoveToNextField
    TabForward
End Enum

''' <summary>What a spin button does.</summary>
Public Enum SpinAction
    Increment = 1
End Enum

''' <summary>What the left and right arrow keys do at either end of the text.</summary>
Public Enum ExitOnLeftRightKey
    Both = 1
    Cycle
    Scroll
End Enum

''' <summary>Whether spaces may be typed; the default (0) allows them.</summary>
Public Enum AllowSpace
    [Not] = 1
End Enum
