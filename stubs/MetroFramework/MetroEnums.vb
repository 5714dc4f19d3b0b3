' Plain stand-in for the MetroFramework library, for this project: the style enums the forms set.
' Values that the designer files write as numbers (CType(n, ...)) keep those numbers.
Namespace MetroFramework

    Public Enum MetroColorStyle
        Silver = 3
        Blue = 4
        Red = 13
        Yellow = 14
    End Enum

    Public Enum MetroThemeStyle
        Light = 1
    End Enum

    Public Enum MetroButtonSize
        Medium = 1
    End Enum

    Public Enum MetroButtonWeight
        Light = 0
    End Enum

    Public Enum MetroTextBoxSize
        Medium = 1
    End Enum

    Public Enum MetroTextBoxWeight
        Light = 0
    End Enum

    Public Enum MetroCheckBoxSize
        Medium = 1
    End Enum

    Public Enum MetroCheckBoxWeight
        Light = 0
    End Enum

    Public Enum MetroComboBoxSize
        Small = 0
    End Enum

    Public Enum MetroComboBoxWeight
        Light = 0
    End Enum

    Public Enum MetroLabelSize
        Tall = 2
    End Enum

    Public Enum MetroLabelWeight
        Regular = 1
    End Enum

    Public Enum MetroLinkSize
        Medium = 1
    End Enum

End Namespace
