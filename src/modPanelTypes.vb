' Declares two public integer enumerations, panel types and product identifiers, each member given
' an explicit numeric value.
Option Strict Off
Option Explicit On

Module modPanelTypes
	
	' Panel Types
	Public Enum ePanelType
        ''' <summary>
        ''' The values have gaps, so an integer cast to ePanelType may match no named member.
        ''' </summary>
        pnl7024 = 7
        pnl9400 = 10
        pnlEZ200 = 56
        pnlEZ300 = 59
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
	
	
	' Product Identifiers
	Public Enum eProductID
		''' <summary>
		''' The members are not in numeric order, but each value is unique, so each number maps to
		''' one name.
		''' </summary>
		prodEZ300 = 47
        prod9412GV3_8_1 = 130
        prod7412GV3_8_1 = 119
        prod7212GV3_8_1 = 162
        prod7212GV4 = 163
        prod7412GV4 = 120
        prod9412GV4 = 131
        prod7412GV4_V2 = 121
        prod9412GV4_V2 = 132
		prod4512 = 160
        prod5512 = 164
        prod3512 = 168
		prod9512 = 167
		prod8512 = 166
		prod6512 = 169
	End Enum
	
End Module
