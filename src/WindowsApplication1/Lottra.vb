' Declares the partial main form: its cover labels and picture boxes, constant counts and combobox
' mode indexes, a long run of consecutive list indexes for lottery games, and the shared fields
' that hold the current mode, sign names, generated numbers and a print grid. The constructor
' builds the controls through InitializeComponent before anything else can use them. The fields
' are Public, so any handler in the class can read or change the selection state, the number array
' and the print grid. Dispose first releases the designer's component container and then always
' hands off to the base Form.
Imports System.IO.File
Imports System.IO.Directory
Namespace WindowsApplication1
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so that event handlers elsewhere in the class can
    ''' attach to them with Handles clauses. The cover labels shown here are numbered 1 to 5, 9 and
    ''' 10.
    ''' </summary>
    Friend WithEvents labelBallCover9 As System.Windows.Forms.Label
    Friend WithEvents labelBallCover10 As System.Windows.Forms.Label
    Friend WithEvents labelBallCover5 As System.Windows.Forms.Label
    Friend WithEvents labelBallCover4 As System.Windows.Forms.Label
    Friend WithEvents labelBallCover3 As System.Windows.Forms.Label
    Friend WithEvents labelBallCover2 As System.Windows.Forms.Label
    Friend WithEvents labelBallCover1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

'=============================================================================================================CLASS LEVEL VARIABLES======================================================================================================================
'----------------------------------------------------------------------------------------------------------------------Counters------------------------------------------------------------------------------------------------------------------------------
    Public Const int32Totalof10NumbersToSort As Int32 = 9
    ''' <summary>
    ''' Each NumbersToSort constant is one less than the count in its name. A set of N numbers
    ''' therefore gets N-1 comparison lines, and the same value is the highest index of a zero-based
    ''' array holding those numbers. For example, 5 numbers sit in indexes 0 to 4, which gives the
    ''' constant 4.
    ''' </summary>
    Public Const int32Totalof9NumbersToSort As Int32 = 8
    Public Const int32Totalof8NumbersToSort As Int32 = 7
    Public Const int32Totalof7NumbersToSort As Int32 = 6
    Public Const int32Totalof6NumbersToSort As Int32 = 5
    Public Const int32Totalof5NumbersToSort As Int32 = 4
    Public Const int32Totalof4NumbersToSort As Int32 = 3
    Public Const int32Totalof3NumbersToSort As Int32 = 2
    ''' <summary>
    ''' The value 9 matches the declaration int32LottoArray(9), which has ten slots, 0 to 9, so a
    ''' loop from 0 to this bound visits every element once.
    ''' </summary>
    Public Const int32ArrayUpperBound As Int32 = 9
    'INTERPRETATION: Total of 3 numbers will have 2 LargestOf lines. Total of 10 numbers will have 9 LargestOf lines, and the upper bound of an array created to hold those numbers would be 9 as well.
'----------------------------------------------------------------------------------------------------------------------Combobox Content-------------------------------------------------------------------------------------------
    Public Const stringconstLottralogy As String = "Lottralogy"
    ''' <summary>
    ''' These are the display texts for the mode combobox. Their order here does not match the index
    ''' constants below, so always map text and index through these names rather than by position.
    ''' </summary>
    Public Const stringconstSpecialDate As String = "Spec. Date"
    Public Const stringconstCZodiac As String = "Chi Zodiac"
    Public Const stringconstLuckyNum As String = "Lucky Num"
    ''' <summary>
    ''' The mode indexes run 0 to 3 in the order Chi Zodiac, Lucky Num, Lottralogy and Spec. Date,
    ''' which is presumably the combobox item order. If an item is inserted or reordered, these
    ''' values must be shifted to match.
    ''' </summary>
    Public Const int32constCZodiac As Int32 = 0
    Public Const int32constLuckyNum As Int32 = 1
    Public Const int32constLottralogyMode As Int32 = 2
    Public Const int32constSpecialDateMode As Int32 = 3
    ''' <summary>
    ''' Unlike the constants above, these are ordinary Public Integer fields, so any code can
    ''' reassign them. Their values run without gaps from 0 to 168, one per list position, and a
    ''' change anywhere in the middle means renumbering every entry after it.
    ''' </summary>
    Public int32_XX_Pick_3_4 As Int32 = 0
    Public int32_XX_Pick3 As Int32 = 1
    Public int32_XX_Pick4 As Int32 = 2
    ''' <summary>
    ''' int32_US_StateLotteries (3), int32_US_MultiStateLotteries (77) and int32_World_Lotteries
    ''' (88) sit between the game groups. Each of these headings takes up its own index, so every
    ''' game's number counts those heading slots as well.
    ''' </summary>
    Public int32_US_StateLotteries As Int32 = 3
    Public int32_AR_NSJ As Int32 = 4
    Public int32_AZ_Fantasy5 As Int32 = 5
    Public int32_AZ_ThePick As Int32 = 6
    Public int32_AZ_WeeklyWinnings As Int32 = 7
    Public int32_CA_Fantasy5 As Int32 = 8
    Public int32_CA_SuperLOTTOPlus As Int32 = 9
    Public int32_CO_Cash5 As Int32 = 10
    Public int32_CO_Lotto As Int32 = 11
    Public int32_CT_Cash5 As Int32 = 12
    Public int32_CT_Lotto As Int32 = 13
    Public int32_DE_Cash5 As Int32 = 14
    Public int32_DE_MultiWin As Int32 = 15
    Public int32_FL_Fantasy5 As Int32 = 16
    Public int32_FL_FloridaLotto As Int32 = 17
    Public int32_FL_LuckyMoney As Int32 = 18
    Public int32_GA_Fantasy5 As Int32 = 19
    Public int32_IA_100KCash As Int32 = 20
    Public int32_ID_WeeklyGrand As Int32 = 21
    Public int32_IL_Lotto As Int32 = 22
    Public int32_IL_LuckyDayLotto As Int32 = 23
    Public int32_IN_Cash5 As Int32 = 24
    Public int32_IN_HoosierLotto As Int32 = 25
    Public int32_IN_MixMatch As Int32 = 26
    Public int32_IN_QuickDraw As Int32 = 27
    Public int32_KS_SuperKansasCash As Int32 = 28
    Public int32_KY_CashBall As Int32 = 29
    Public int32_LA_Easy5 As Int32 = 30
    Public int32_LA_Lotto As Int32 = 31
    Public int32_MA_MassCash As Int32 = 32
    Public int32_MA_MegaBucks As Int32 = 33
    Public int32_MD_BonusMatch5 As Int32 = 34
    Public int32_MD_MultiMatch As Int32 = 35
    Public int32_MI_Lotto47 As Int32 = 36
    Public int32_MI_Fantasy5 As Int32 = 37
    Public int32_MN_Gopher5 As Int32 = 38
    Public int32_MN_NorthStarCash As Int32 = 39
    Public int32_MO_Lotto As Int32 = 40
    Public int32_MO_ShowMeCash As Int32 = 41
    Public int32_MT_Cash As Int32 = 42
    Public int32_MT_10Spot As Int32 = 43
    Public int32_NC_Cash5 As Int32 = 44
    Public int32_NE_Pick5 As Int32 = 45
    Public int32_NJ_Cash5 As Int32 = 46
    Public int32_NJ_Pick6Lotto As Int32 = 47
    Public int32_NM_RoadrunnerCash As Int32 = 48
    Public int32_NY_Lotto As Int32 = 49
    Public int32_NY_SweetMillion As Int32 = 50
    Public int32_NY_TakeFive As Int32 = 51
    Public int32_OH_ClassicLotto As Int32 = 52
    Public int32_OH_RollingCash5 As Int32 = 53
    Public int32_OK_Cash5 As Int32 = 54
    Public int32_OR_Megabucks As Int32 = 55
    Public int32_PA_Cash5 As Int32 = 56
    Public int32_PA_Match6 As Int32 = 57
    Public int32_PA_Quinto As Int32 = 58
    Public int32_PA_TreasureHunt As Int32 = 59
    Public int32_PR_Loto As Int32 = 60
    Public int32_RI_WildMoney As Int32 = 61
    Public int32_SC_PalmettoCash5 As Int32 = 62
    Public int32_SD_DakotaCash As Int32 = 63
    Public int32_TN_TennesseeCash As Int32 = 64
    Public int32_TX_CashFive As Int32 = 65
    Public int32_TX_LottoTexas As Int32 = 66
    Public int32_TX_TexasTwoStep As Int32 = 67
    Public int32_VA_Cash5 As Int32 = 68
    Public int32_VA_MoneyBall As Int32 = 69
    Public int32_WA_DailyKeno As Int32 = 70
    Public int32_WA_Hit5 As Int32 = 71
    Public int32_WA_Lotto As Int32 = 72
    Public int32_WI_Badger5 As Int32 = 73
    Public int32_WI_Megabucks As Int32 = 74
    Public int32_WI_SuperCash As Int32 = 75
    Public int32_WV_Cash25 As Int32 = 76
    ''' <summary>
    ''' This is the heading slot that separates the state games ending at 76 from the multi-state
    ''' group running 78 to 87.
    ''' </summary>
    Public int32_US_MultiStateLotteries As Int32 = 77
    Public int32DecadesOfDollars As Int32 = 78
    Public int32HotLotto As Int32 = 79
    Public int32LuckyForLife As Int32 = 80
    Public int32MegaMillions As Int32 = 81
    Public int32MegaBucks As Int32 = 82
    Public int32Millionaires As Int32 = 83
    Public int32Powerball As Int32 = 84
    Public int32WeeklyGrand As Int32 = 85
    Public int32WildCard2 As Int32 = 86
    Public int32WinForLife As Int32 = 87
    ''' <summary>
    ''' This is the heading slot before the last group, which runs from 89 to the final value of
    ''' 168.
    ''' </summary>
    Public int32_World_Lotteries As Int32 = 88
    Public int32_CAU_Lotto645 As Int32 = 89
    Public int32_CAU_OzLotto As Int32 = 90
    Public int32_CAU_Powerball As Int32 = 91
    Public int32_CBR_MegaSena As Int32 = 92
    Public int32_CBR_Quina As Int32 = 93
    Public int32_CCA_Lottario As Int32 = 94
    Public int32_CCA_Lotto649 As Int32 = 95
    Public int32_CCA_LottoMax As Int32 = 96
    Public int32_CCA_Quebec49 As Int32 = 97
    Public int32_CCA_Banco As Int32 = 98
    Public int32_CVI_SuperLotto As Int32 = 99
    Public int32_CCN_MarkSix As Int32 = 100
    Public int32_CCN_Welfare As Int32 = 101
    Public int32_CHR_Loto645 As Int32 = 102
    Public int32_CHR_Loto739 As Int32 = 103
    Public int32_CDK_SaturdayLotto As Int32 = 104
    Public int32_CDK_WednesdayLotto As Int32 = 105
    Public int32_CFI_Lotto As Int32 = 106
    Public int32_CFR_Loto As Int32 = 107
    Public int32_CFR_JokerPlus As Int32 = 108
    Public int32_CDE_Lotto649 As Int32 = 109
    Public int32_CDE_Spiel77 As Int32 = 110
    Public int32_CDE_Super6 As Int32 = 111
    Public int32_CGH_GhanaNatLottery As Int32 = 112
    Public int32_CGR_GreekJoker As Int32 = 113
    Public int32_CGR_GreekLotto As Int32 = 114
    Public int32_CHU_HatosLotto As Int32 = 115
    Public int32_CHU_Lotto590 As Int32 = 116
    Public int32_CIS_Lotto As Int32 = 117
    Public int32_CIN_SuperLotto As Int32 = 118
    Public int32_CIE_IrishLotto As Int32 = 119
    Public int32_CIE_DailyMillion As Int32 = 120
    Public int32_CIL_NewLotto As Int32 = 121
    Public int32_CIT_SuperEnalotto As Int32 = 122
    Public int32_CJP_Loto6 As Int32 = 123
    Public int32_CLV_LatLoto As Int32 = 124
    Public int32_CMY_MegaTOTO As Int32 = 125
    Public int32_CMY_PowerTOTO As Int32 = 126
    Public int32_CMY_SupremeTOTO As Int32 = 127
    Public int32_CMU_Loto640 As Int32 = 128
    Public int32_CNL_Lotto As Int32 = 129
    Public int32_CNZ_BigWednesday As Int32 = 130
    Public int32_CNZ_Powerball As Int32 = 131
    Public int32_CNO_Lotto As Int32 = 132
    Public int32_CPH_GrandLotto As Int32 = 133
    Public int32_CPH_Lotto642 As Int32 = 134
    Public int32_CPH_MegaLotto As Int32 = 135
    Public int32_CPH_PowerLotto As Int32 = 136
    Public int32_CPH_SuperLotto As Int32 = 137
    Public int32_CPL_Lotto As Int32 = 138
    Public int32_CPL_MiniLotto As Int32 = 139
    Public int32_CRO_Lotto540 As Int32 = 140
    Public int32_CRO_Lotto649 As Int32 = 141
    Public int32_CRU_Gosloto536 As Int32 = 142
    Public int32_CRU_Gosloto645 As Int32 = 143
    Public int32_CRU_Gosloto749 As Int32 = 144
    Public int32_CSG_TOTO645 As Int32 = 145
    Public int32_CZA_Lotto649 As Int32 = 146
    Public int32_CZA_PowerBall As Int32 = 147
    Public int32_CES_Spanish649 As Int32 = 148
    Public int32_CES_Sunday554 As Int32 = 149
    Public int32_CSE_Lotto As Int32 = 150
    Public int32_CCH_SwissLotto As Int32 = 151
    Public int32_CTW_Lotto539 As Int32 = 152
    Public int32_CTW_Lotto649 As Int32 = 153
    Public int32_CTT_CashPot As Int32 = 154
    Public int32_CTT_LottoPlus As Int32 = 155
    Public int32_CTR_SayisalLoto As Int32 = 156
    Public int32_CTR_SuperLoto As Int32 = 157
    Public int32_CGB_HealthLottery As Int32 = 158
    Public int32_CGB_LottoHotPicks As Int32 = 159
    Public int32_CGB_UKLotto As Int32 = 160
    Public int32_CGB_Thunderball As Int32 = 161
    Public int32_CUA_LotoMaxima As Int32 = 162
    Public int32_CUA_SecondOfLuck As Int32 = 163
    Public int32_CUA_SuperLoto As Int32 = 164
    Public int32_CZM_Lotto As Int32 = 165
    Public int32_EU_EuroJackpot As Int32 = 166
    Public int32_EU_Euromillions As Int32 = 167
    Public int32_EU_VikingLotto As Int32 = 168
    ''' <summary>
    ''' This holds the currently chosen list index, for comparison with the fields above. It
    ''' defaults to 0, the first entry, until code assigns it.
    ''' </summary>
    Public int32LottoType As Int32
    '----------------------------------------------------------------------------------------------------------------------Arrays----------------------------------------------------------------------------------------------------------
'arrayPrint has 100 rows (0 to 99) and 14 columns (0 to 13).
    Public int32LargestOf1 As Int32
    Public int32LargestOf2 As Int32
    Public int32LargestOf3 As Int32
    Public int32LargestOf4 As Int32
    Public int32LargestOf5 As Int32
    Public int32LargestOf6 As Int32
    Public int32LargestOf7 As Int32
    Public int32LargestOf8 As Int32
    Public int32LargestOf9 As Int32
    Public int32LargestOf10 As Int32
    Public int32Date As Int32
    Public int32LuckyNum As Int32
    ''' <summary>
    ''' This counter starts at 0 by default.
    ''' </summary>
    Public int32NumOfSavedLines As Int32
    Public stringTrialStartMD5Hex As String
    Public stringTrialStartMD5HexR As String
    Public stringTrialStartMD5HexS As String
    Public int32LottralogySignSelector As Int32 = 0
    Public int32CZodiacSignSelector As Int32 = 0
    ''' <summary>
    ''' In VB the number in a declaration like (12) is the upper bound, not the length, so each of
    ''' these name arrays has thirteen slots, 0 to 12. Each slot stays Nothing until it is filled.
    ''' </summary>
    Public stringLottralogyNameArray(12) As String
    Public stringCZodiacNameArray(12) As String
    Public stringCurrentMode As String = "Special Date"
    Public stringLuckyNum As String
    ''' <summary>
    ''' This string is built when the instance is created. It puts Environment.NewLine after "Year"
    ''' and after "of the", so it spans two lines, and any text appended to it begins on a third
    ''' line of a multi-line label.
    ''' </summary>
    Public stringconstCZodiacNamePrefix As String = "Year" & System.Environment.NewLine & "of the" & System.Environment.NewLine
    Public stringCol2SavedAtGenTime As String
    Public stringSpecialDay As String
    Public stringSpecialMonth As String
    Public stringDate As String
    Public stringWholePage As String
    Public stringLotteryDisplayedName As String
    ''' <summary>
    ''' Every one of the 1,400 cells starts as Nothing. Code that reads a cell should allow for that
    ''' before calling string members on it.
    ''' </summary>
    Public arrayPrint(99, 13) As String
    ''' <summary>
    ''' The ten slots, 0 to int32ArrayUpperBound, start at 0 and keep their values between uses
    ''' until they are overwritten.
    ''' </summary>
    Public int32LottoArray(9) As Int32
    Private siaMutex As System.Threading.Mutex

    ''' <summary>
    ''' InitializeComponent creates and places the WithEvents controls declared above. Any code that
    ''' touches those controls, including startup handlers, depends on this call having run first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form's Dispose still runs if releasing the component
        ' container throws, so the window and its child controls are released either way.
        Try
            ' disposing is False when the call comes from the finalizer, and managed objects such
            ' as the container must not be touched then. components is also Nothing when the
            ' designer added no container-held components, and the null check covers that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call passes the same disposing flag on, so the Form base class releases its
            ' window handle and child controls in the matching mode.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
