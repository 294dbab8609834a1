' Holds the main form's shared state and its exit handler. A block of public integers gives each
' game a fixed position, 0 through 175, which other code can use to pick a game. Arrays and
' strings hold sign names, the current mode and up to one hundred print records. The exit handler
' warns about saved but unprinted numbers, offers registration when unlicensed, saves user
' settings and then ends the process.
Namespace Lottra
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The indices run up by one from 0 here to 175 at the end of the block, with no gaps or
    ''' repeats, so each game name maps to its own position.
    ''' </summary>
    Public int32_XX_Pick_2_3_4_5 As Integer = 0
    Public int32_XX_Pick2 As Integer = 1
    Public int32_XX_Pick3 As Integer = 2
    Public int32_XX_Pick4 As Integer = 3
    Public int32_XX_Pick5 As Integer = 4
    ''' <summary>
    ''' Values 5, 81 and 92 fall between the game groups, so positions stay counted by one across
    ''' group boundaries.
    ''' </summary>
    Public int32_US_StateLotteries As Integer = 5
    Public int32_AR_NSJ As Integer = 6
    Public int32_AZ_Fantasy5 As Integer = 7
    Public int32_AZ_ThePick As Integer = 8
    Public int32_AZ_WeeklyWinnings As Integer = 9
    Public int32_CA_Fantasy5 As Integer = 10
    Public int32_CA_SuperLOTTOPlus As Integer = 11
    Public int32_CO_Cash5 As Integer = 12
    Public int32_CO_Lotto As Integer = 13
    Public int32_CT_Cash5 As Integer = 14
    Public int32_CT_Lotto As Integer = 15
    Public int32_DE_Cash5 As Integer = 16
    Public int32_DE_MultiWin As Integer = 17
    Public int32_FL_Fantasy5 As Integer = 18
    Public int32_FL_FloridaLotto As Integer = 19
    Public int32_FL_LuckyMoney As Integer = 20
    Public int32_GA_Fantasy5 As Integer = 21
    Public int32_GA_JumboBucks As Integer = 22
    Public int32_IA_100KCash As Integer = 23
    Public int32_ID_WeeklyGrand As Integer = 24
    Public int32_IL_Lotto As Integer = 25
    Public int32_IL_LuckyDayLotto As Integer = 26
    Public int32_IN_Cash5 As Integer = 27
    Public int32_IN_HoosierLotto As Integer = 28
    Public int32_IN_MixMatch As Integer = 29
    Public int32_IN_QuickDraw As Integer = 30
    Public int32_KS_SuperKansasCash As Integer = 31
    Public int32_KY_CashBall As Integer = 32
    Public int32_LA_Easy5 As Integer = 33
    Public int32_LA_Lotto As Integer = 34
    Public int32_MA_MassCash As Integer = 35
    Public int32_MA_MegaBucks As Integer = 36
    Public int32_MD_BonusMatch5 As Integer = 37
    Public int32_MD_MultiMatch As Integer = 38
    Public int32_MI_Lotto47 As Integer = 39
    Public int32_MI_Fantasy5 As Integer = 40
    Public int32_MN_Gopher5 As Integer = 41
    Public int32_MN_NorthStarCash As Integer = 42
    Public int32_MO_Lotto As Integer = 43
    Public int32_MO_ShowMeCash As Integer = 44
    Public int32_MT_Cash As Integer = 45
    Public int32_MT_BigSky As Integer = 46
    Public int32_NC_Cash5 As Integer = 47
    Public int32_NE_Pick5 As Integer = 48
    Public int32_NJ_Cash5 As Integer = 49
    Public int32_NJ_Pick6Lotto As Integer = 50
    Public int32_NM_RoadrunnerCash As Integer = 51
    Public int32_NY_Lotto As Integer = 52
    Public int32_NY_TakeFive As Integer = 53
    Public int32_OH_ClassicLotto As Integer = 54
    Public int32_OH_RollingCash5 As Integer = 55
    Public int32_OK_Cash5 As Integer = 56
    Public int32_OR_Megabucks As Integer = 57
    Public int32_PA_Cash5 As Integer = 58
    Public int32_PA_Match6 As Integer = 59
    Public int32_PA_Quinto As Integer = 60
    Public int32_PA_TreasureHunt As Integer = 61
    Public int32_PR_Loto As Integer = 62
    Public int32_RI_WildMoney As Integer = 63
    Public int32_SC_PalmettoCash5 As Integer = 64
    Public int32_SD_DakotaCash As Integer = 65
    Public int32_TN_TennesseeCash As Integer = 66
    Public int32_TX_CashFive As Integer = 67
    Public int32_TX_LottoTexas As Integer = 68
    Public int32_TX_TexasTwoStep As Integer = 69
    Public int32_TX_TripleChance As Integer = 70
    Public int32_VA_Cash5 As Integer = 71
    Public int32_VA_MoneyBall As Integer = 72
    Public int32_WA_DailyKeno As Integer = 73
    Public int32_WA_Hit5 As Integer = 74
    Public int32_WA_Lotto As Integer = 75
    Public int32_WI_Badger5 As Integer = 76
    Public int32_WI_Megabucks As Integer = 77
    Public int32_WI_SuperCash As Integer = 78
    Public int32_WV_Cash25 As Integer = 79
    Public int32_WY_CowboyDraw As Integer = 80
    Public int32_US_MultiStateLotteries As Integer = 81
    Public int32Cash4Life As Integer = 82
    Public int32DecadesOfDollars As Integer = 83
    Public int32HotLotto As Integer = 84
    Public int32LuckyForLife As Integer = 85
    Public int32MegaMillions As Integer = 86
    Public int32MegaBucks As Integer = 87
    Public int32Millionaires As Integer = 88
    Public int32Powerball As Integer = 89
    Public int32WeeklyGrand As Integer = 90
    Public int32WinForLife As Integer = 91
    Public int32_World_Lotteries As Integer = 92
    Public int32_CAU_Lotto645 As Integer = 93
    Public int32_CAU_OzLotto As Integer = 94
    Public int32_CAU_Powerball As Integer = 95
    Public int32_CBR_MegaSena As Integer = 96
    Public int32_CBR_Quina As Integer = 97
    Public int32_CCA_Lottario As Integer = 98
    Public int32_CCA_Lotto649 As Integer = 99
    Public int32_CCA_LottoMax As Integer = 100
    Public int32_CCA_Quebec49 As Integer = 101
    Public int32_CCA_Banco As Integer = 102
    Public int32_CVI_SuperLotto As Integer = 103
    Public int32_CCN_MarkSix As Integer = 104
    Public int32_CCN_Welfare As Integer = 105
    Public int32_CHR_Loto645 As Integer = 106
    Public int32_CHR_Loto739 As Integer = 107
    Public int32_CDK_SaturdayLotto As Integer = 108
    Public int32_CDK_WednesdayLotto As Integer = 109
    Public int32_CFI_Lotto As Integer = 110
    Public int32_CFR_Loto As Integer = 111
    Public int32_CFR_JokerPlus As Integer = 112
    Public int32_CDE_Lotto649 As Integer = 113
    Public int32_CDE_Spiel77 As Integer = 114
    Public int32_CDE_Super6 As Integer = 115
    Public int32_CGH_GhanaNatLottery As Integer = 116
    Public int32_CGR_GreekJoker As Integer = 117
    Public int32_CGR_GreekLotto As Integer = 118
    Public int32_CHU_HatosLotto As Integer = 119
    Public int32_CHU_Lotto590 As Integer = 120
    Public int32_CIS_Lotto As Integer = 121
    Public int32_CIN_SuperLotto As Integer = 122
    Public int32_CIE_IrishLotto As Integer = 123
    Public int32_CIE_DailyMillion As Integer = 124
    Public int32_CIL_NewLotto As Integer = 125
    Public int32_CIT_SuperEnalotto As Integer = 126
    Public int32_CJP_Loto6 As Integer = 127
    Public int32_CKE_Lotto As Integer = 128
    Public int32_CLV_LatLoto As Integer = 129
    Public int32_CMY_GrandTOTO As Integer = 130
    Public int32_CMY_PowerTOTO As Integer = 131
    Public int32_CMY_SupremeTOTO As Integer = 132
    Public int32_CMU_Loto640 As Integer = 133
    Public int32_CMX_Chispazo As Integer = 134
    Public int32_CMX_Melate As Integer = 135
    Public int32_CNL_Lotto As Integer = 136
    Public int32_CNZ_BigWednesday As Integer = 137
    Public int32_CNZ_Powerball As Integer = 138
    Public int32_CNO_Lotto As Integer = 139
    Public int32_CPH_GrandLotto As Integer = 140
    Public int32_CPH_Lotto642 As Integer = 141
    Public int32_CPH_MegaLotto As Integer = 142
    Public int32_CPH_PowerLotto As Integer = 143
    Public int32_CPH_SuperLotto As Integer = 144
    Public int32_CPL_Lotto As Integer = 145
    Public int32_CPL_MiniLotto As Integer = 146
    Public int32_CRO_Lotto540 As Integer = 147
    Public int32_CRO_Lotto649 As Integer = 148
    Public int32_CRU_Gosloto536 As Integer = 149
    Public int32_CRU_Gosloto645 As Integer = 150
    Public int32_CRU_Gosloto749 As Integer = 151
    Public int32_CSG_TOTO649 As Integer = 152
    Public int32_CZA_Lotto649 As Integer = 153
    Public int32_CZA_PowerBall As Integer = 154
    Public int32_CES_Spanish649 As Integer = 155
    Public int32_CES_Sunday554 As Integer = 156
    Public int32_CSE_Lotto As Integer = 157
    Public int32_CCH_SwissLotto As Integer = 158
    Public int32_CTW_Lotto539 As Integer = 159
    Public int32_CTW_Lotto649 As Integer = 160
    Public int32_CTT_CashPot As Integer = 161
    Public int32_CTT_LottoPlus As Integer = 162
    Public int32_CTR_SayisalLoto As Integer = 163
    Public int32_CTR_SuperLoto As Integer = 164
    Public int32_CGB_HealthLottery As Integer = 165
    Public int32_CGB_LottoHotPicks As Integer = 166
    Public int32_CGB_UKLotto As Integer = 167
    Public int32_CGB_Thunderball As Integer = 168
    Public int32_CUA_LotoMaxima As Integer = 169
    Public int32_CUA_SecondOfLuck As Integer = 170
    Public int32_CUA_SuperLoto As Integer = 171
    Public int32_CZM_Lotto As Integer = 172
    Public int32_EU_EuroJackpot As Integer = 173
    Public int32_EU_Euromillions As Integer = 174
    Public int32_EU_VikingLotto As Integer = 175

    ''' <summary>
    ''' Both selectors start at 0, the first entry of the matching name array below.
    ''' </summary>
    Public int32LottralogySignSelector As Integer = 0
    Public int32CZodiacSignSelector As Integer = 0

    ''' <summary>
    ''' In Visual Basic the bound is the highest index, so each of these arrays has 13 slots,
    ''' indexed 0 to 12.
    ''' </summary>
    Public stringLottralogyNameArray(12) As String
    Public stringCZodiacNameArray(12) As String
    ''' <summary>
    ''' This is the mode text shown before any other mode is chosen.
    ''' </summary>
    Public stringCurrentMode As String = "Special Date"
    ''' <summary>
    ''' The two line breaks make a three-line label: "Year", then "of the", then whatever text is
    ''' appended after this prefix.
    ''' </summary>
    Public stringconstCZodiacNamePrefix As String = "Year" + Environment.NewLine + "of the" + Environment.NewLine


    ''' <summary>
    ''' Every slot starts as Nothing until a record is written, so readers of a row must allow for
    ''' empty fields.
    ''' </summary>
    Public arrayPrint(99, 13) As String 'One hundred records (0 to 99) and fourteen fields (0 to 13)

    ''' <summary>
    ''' The length is one more than int32ArrayUpperBound, since that value is the top index.
    ''' </summary>
    Public int32LottoArray(int32ArrayUpperBound) As Integer ' Holds single drawing numbers for 6,10 line printout

    ''' <summary>
    ''' InitializeComponent builds the form's controls, so it must run before any code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' One handler serves both the Exit button and the File menu's Exit item, so either path
    ''' follows the same prompts, saves the same settings and ends the same way.
    ''' </summary>
    Private Sub buttonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonExit.Click, FileMenuItemExit.Click
        Dim stringTitle As String
        Dim stringMessage As String
        Dim stringSavedText As String
        Dim resultKeepSaved As System.Windows.Forms.DialogResult
        Dim resultRegister As System.Windows.Forms.DialogResult

        ' The saved-numbers warning appears only when at least one line is still unprinted; with
        ' zero, the exit goes straight on to the registration check.
        If int32NumOfSavedLines > 0 Then
            ' This picks singular or plural wording: a count of 3 gives "You have 3 saved numbers
            ' that have not been printed.", while a count of 1 gives "saved number that has not
            ' been printed."
            If int32NumOfSavedLines > 1 Then
                stringSavedText = " saved numbers that have not been printed.  "
            Else
                stringSavedText = " saved number that has not been printed.  "
            End If
            stringMessage = "You have " & int32NumOfSavedLines.ToString() & stringSavedText & Environment.NewLine & Environment.NewLine & _
                "Click 'No' to return to Lottra to print any saved number(s)." & Environment.NewLine & _
                "Click 'Yes' to Exit now and discard any saved numbers."
            stringTitle = "Keep saved number(s)?."
            ' Yes means discard and exit, and No means stay in the program, so the buttons answer
            ' "exit now?" rather than the "keep saved?" title.
            resultKeepSaved = MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            ' Returning here leaves the form open with the saved numbers intact and skips the
            ' registration prompt and the settings save, so nothing is written until the user
            ' really exits.
            If resultKeepSaved = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Only an unlicensed copy is asked to register, and either answer lets the exit continue.
        If Not LottraModule.booLicensed Then
            stringMessage = "Would you like to register Lottra before your trial period ends to make Lottra" & Environment.NewLine & _
                "fully functional and continue to use it without interruption?  Click Yes to register." & Environment.NewLine
            stringTitle = "Register Lottra?"
            resultRegister = MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If resultRegister = System.Windows.Forms.DialogResult.Yes Then
                ' Any error from launching the page is caught and ignored, so a failed launch
                ' still goes on to save settings and exit.
                Try
                    Me.Cursor = Cursors.AppStarting
                    ' Process.Start with a URL hands it to the system's default handler, normally
                    ' a web browser, and then returns at once.
                    Process.Start(LottraModule.stringLottraWebPageURL)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                End Try
            End If
        End If

        ' Window position, silent mode, multiple numbers per day and the tooltip menu check are
        ' copied into user settings so the next run can restore them.
        My.Settings.MainFormLocation = Location
        My.Settings.SilentMode = LottraModule.booleanSilentMode
        My.Settings.MultipleNums = LottraModule.booleanMultipleNumbersPerDay
        My.Settings.ToolTips = HelpBalloonToolStripMenuItem.Checked
        ' Save writes these values to the per-user settings store, and it runs before Close so
        ' they are stored even though the process ends right after.
        My.Settings.Save()
        ' Close raises the form's closing events, and the End statement that follows then stops
        ' the whole process at once, so nothing after this handler runs.
        Close()
        End
    End Sub

End Class
End Namespace
