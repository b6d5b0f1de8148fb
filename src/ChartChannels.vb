''' <summary>
''' The strip chart's channels, in the order frmMAIN.UpdateChart fills them.
''' </summary>
Public Enum ChartChannels
    chCH0_ppmV = 0
    chCH1_ppmW = 1
    chCH0_mgm3 = 2
    chCH0_WvpPA = 3
    chCH0_lbsMMscf = 4
    chCH0_DP = 5
    chCH1_OVENT = 6
    chFLOW = 7
    chCELLPR = 8
    chEXTPR = 9
    chBeatFreq = 10
    chDeltaF = 11
    chENCLTEMP = 12
End Enum
