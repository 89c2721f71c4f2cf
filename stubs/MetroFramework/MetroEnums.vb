' Stand-in for the MetroFramework control library, which no package registry here serves.
' The style enums that MetroTextBox and its CustomButton take (only the members the program
' uses, plus a default): colour style, theme, and the text box font size.

Public Enum MetroColorStyle
    [Default]
    Blue
End Enum

Public Enum MetroThemeStyle
    [Default]
    Light
End Enum

''' <summary>Font size of a MetroTextBox: Small 8.25 pt, Medium 9.75 pt, Tall 12 pt.</summary>
Public Enum MetroTextBoxSize
    Small
    Medium
    Tall
End Enum
