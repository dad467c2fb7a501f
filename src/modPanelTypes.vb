''' <summary>
''' Declares two enumerations of fixed integer codes, one for panel types and one for product IDs.
''' Every member has an explicit value, so reordering members never changes their numbers.
''' </summary>
Module modPanelTypes
    ''' <summary>
    ''' Values have gaps, such as 10 to 56 and 78 to 82, so a new member needs an explicitly chosen
    ''' number rather than the previous value plus one.
    ''' </summary>
    Public Enum ePanelType
        pnl7024 = 7
        pnl9400 = 10

        ' <!-- Universal Communications -->
        pnlEZ200 = 56 'replacing pnlUniversal
        pnlEZ300 = 59 'making room for the 500 series panels
        pnl9412GV3_8_1 = 66
        pnl7412GV3_8_1 = 67
        pnl7212GV3_8_1 = 68
        pnl9412GV4 = 69
        pnl7412GV4 = 70
        pnl7212GV4 = 71
        pnl9412GV4_V2 = 72
        pnl7412GV4_V2 = 73
        pnlB5512 = 74
        pnlB4512 = 75
        pnlB3512 = 76
        pnlB9512 = 77
        pnlB8512 = 78
        pnlB6512 = 82
    End Enum

    ''' <summary>
    ''' Members are not in numeric order; for example, prod4512 is &amp;HA0 (160) while the earlier
    ''' prod7212GV4 is &amp;HA3 (163).
    ''' </summary>
    Public Enum eProductID
        ' <!-- Universal Communications -->
        ' <!-- EZ 300 PRODUCT ID -->
        prodEZ300 = &H2F
        prod9412GV3_8_1 = &H82
        prod7412GV3_8_1 = &H77
        prod7212GV3_8_1 = &HA2
        prod7212GV4 = &HA3
        prod7412GV4 = &H78
        prod9412GV4 = &H83
        prod7412GV4_V2 = &H79
        prod9412GV4_V2 = &H84
        prod4512 = &HA0
        prod5512 = &HA4
        prod3512 = &HA8
        prod9512 = &HA7
        prod8512 = &HA6
        prod6512 = &HA9
    End Enum
End Module
