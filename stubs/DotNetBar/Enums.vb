' Stand-in for the DevComponents DotNetBar UI library (not served by any registry here): the
' enumerations that the project's designer files name. Values are kept, nothing reads them.

Public Enum eAmbientSettings
    None
End Enum

Public Enum eCornerType
    Square
    Rounded
End Enum

Public Enum eDotNetBarStyle
    OfficeXP
    Office2007
End Enum

Public Enum eStyle
    Metro
End Enum

Public Enum eStyleBorderType
    None
    Solid
End Enum

Public Enum eColorSchemePart
    None
    BarDockedBorder
    ItemText
End Enum

Public Enum eStyleTextAlignment
    Near
    Center
End Enum

''' <summary>The designers pass colour numbers (CType(2, eTooltipColor)); they are kept as given.</summary>
Public Enum eTooltipColor
    [Default]
End Enum
