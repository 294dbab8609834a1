Namespace WindowsApplication1
Partial Public Class Lottra
  Inherits System.Windows.Forms.Form

#Region " Generate Numbers Code "

  ''' <summary>
  ''' Builds a seed from the mode, the selected date, today's day count and the machine, then draws
  ''' the numbers for the selected lottery. System.Random with the same seed yields the same
  ''' sequence, so the same inputs always reproduce the same numbers.
  ''' </summary>
  Private Sub buttonGenNums_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonGenNums.Click
    Dim DateStart As DateTime
    Dim SpanWithoutTime As TimeSpan
    Dim intA, intLDay, intLDate As Int32
    Dim intFluke As Int32 = 0
    Dim intTemp, intNewRnd, intSum As Int32
    Dim intB, intC As Int32
    Dim intRnd15 As Int32
    Dim objRnd As System.Random
    Dim stringMessage As String = ""
    Dim stringLastTwoCpuIdDigits As String = ""
    Dim stringTemp10 As String

    'Don't allow number gen when in trial mode, unless in StringSpecial mode
    If booTrial And (stringCurrentMode <> stringconstSpecialDate) Then
      MessageBox.Show("During the trial period, numbers can only be generated in the Special" & Environment.NewLine & _
          "Date mode.  Lottra must be be registered in order to use other modes." & Environment.NewLine _
          , "Trial Period Active", MessageBoxButtons.OK, MessageBoxIcon.Information)
      ' Returns before the generate button is disabled, so a trial rejection leaves it usable.
      Exit Sub
    End If

    'disable the generate button until number generation is complete
    Me.buttonGenNums.Enabled = False

    ' The last two characters of the CPU id are parsed as hex, so they must be hex digits and the
    ' id must be at least two characters long. The resulting fluke ranges from 0 to 255 * 300 =
    ' 76,500, which ties the seed to the machine.
    stringMessage = getCPU_ID()

    'Extract the last two characters of the CPU_ID
    stringLastTwoCpuIdDigits = stringMessage.Substring(stringMessage.Length - 2, 2)

    'Convert to a fluke number for including in the random seed 
    intFluke = CInt("&H" & stringLastTwoCpuIdDigits) * 300

    '*********************** See if multiple plays per day is active ********************************
    If booleanMultipleNumbersPerDay = False Then
      ' Without multiple plays, intSum depends only on the lottery type and the machine. Repeated
      ' clicks with the same mode, date and day therefore redraw the same numbers. In the other
      ' branch, intSum is the whole seconds since midnight, so two clicks in the same second, or a
      ' multiple of 1000 seconds apart on the same day, still repeat.
      intSum = int32LottoType + intFluke
    Else
      'when Multiple Plays Per Day is active, we need a unique integer for each quick play
      intSum = CInt(DateTime.Now.TimeOfDay.TotalSeconds.ToString)
    End If

    '************* Lottra is in the general numbers mode ********************
    'set intLDate to be the current index date
    DateStart = #12/31/1899#
    ' Using DateTime.Today drops the time of day, so intLDate changes only at midnight. It is a
    ' whole number of days since the base date.
    SpanWithoutTime = DateTime.Today - DateStart
    intLDate = CInt(SpanWithoutTime.TotalDays)

    intLDay = Date.Now.DayOfYear 'what day are we off of?

    ' The combos must all have a selection. Single-digit months and days are padded with a space,
    ' which the next line turns into 0, giving eight characters.
    stringDate = comboboxYear.SelectedItem.ToString & comboboxMonth.SelectedItem.ToString & comboboxDay.SelectedItem.ToString
    stringTemp10 = stringDate.Replace(" ", "0")
    ' The date string is read as YYYYMMDD. intA is (first year digit - 1) * 1,000,000, so a year
    ' starting with 2 gives 1,000,000 and a year starting with 1 gives 0. int32Date keeps only
    ' YYMMDD.
    intA = (CInt(stringTemp10.Substring(0, 1)) - 1) * 1000000
    stringTemp10 = stringTemp10.Substring(2, 6)
    int32Date = CInt(stringTemp10)

    ' Pads the day and month to two digits, so 5 becomes 05 and 12 stays 12. This uses the combo
    ' Text rather than SelectedItem.
    stringSpecialDay = "0" & comboboxDay.Text.Trim
    stringSpecialDay = stringSpecialDay.Substring(stringSpecialDay.Length - 2)
    stringSpecialMonth = "0" & comboboxMonth.Text.Trim
    stringSpecialMonth = stringSpecialMonth.Substring(stringSpecialMonth.Length - 2)

    'end of default display code
    Select Case stringCurrentMode
      Case stringconstLottralogy
        ' The seed only fits Int32 while intRnd15 stays under about 2,147,483. With a five-digit
        ' intLDate, that holds for selector values up to 19. Larger selectors overflow.
        intRnd15 = (int32LottralogySignSelector + 1) * 100000 + intLDate        'Seed is for example 37,500
        ' VB applies Mod before +, so only the last three digits of intSum are added. For example,
        ' 145000 * 1000 + 1735 Mod 1000 gives 145,000,735. The same rule holds in the other three
        ' seed formulas.
        intNewRnd = (intRnd15 * 1000) + intSum Mod 1000               'New Seed is for example 37,500735
        stringCol2SavedAtGenTime = stringLottralogyNameArray(int32LottralogySignSelector).Trim & "  -"
      Case stringconstSpecialDate
        ' YYMMDD is at most 991231, so with a year starting with 2 the seed peaks at (991231 +
        ' 1,000,000) * 1000 + 999 = 1,991,231,999, inside Int32. A year starting with 3 or higher
        ' would push intA to 2,000,000 and overflow the seed.
        intNewRnd = ((int32Date + intA) * 1000) + intSum Mod 1000
        stringCol2SavedAtGenTime = stringSpecialMonth & "/" & stringSpecialDay & "/" & comboboxYear.Text & "  -"
      Case stringconstCZodiac
        intRnd15 = (int32CZodiacSignSelector + 1) * 100000 + intLDate
        intNewRnd = intRnd15 * 1000 + intSum Mod 1000
        stringCol2SavedAtGenTime = stringCZodiacNameArray(int32CZodiacSignSelector).Trim & " " & comboboxYear.SelectedItem.ToString & "  -"
      Case stringconstLuckyNum
        ' Pads the lucky number on the right to nine digits and cuts anything longer, so 7 becomes
        ' 700,000,000 and 123 becomes 123,000,000. This also means 12 and 120 give the same seed.
        stringLuckyNum = (int32LuckyNum.ToString & "000000000").Substring(0, 9)
        ' With nine digits from the lucky number plus intLDate * 1000, the sum stays well inside
        ' Int32 for a five-digit day count. For example, 999,999,999 + 45,000,000 + 999.
        intNewRnd = CInt(stringLuckyNum) + (intLDate * 1000) + intSum Mod 1000
        stringCol2SavedAtGenTime = "LN=" & int32LuckyNum & "  -"
    End Select


    '*******************************
    'Here are all the General Number play formats
    '*******************************
    'Force the seed to be what we desire
    objRnd = New System.Random(intNewRnd)
    'Generate Numbers
    ReDim int32LottoArray(9)                 'allocate an array of 10 integers
    Array.Clear(int32LottoArray, 0, 10)      'clear the lottery number array
    subClearAllLotteryNumbers()                      'blank (clear) the lottery numbers on the form

    ' A type with no matching Case, including the two category entries at the end, draws nothing.
    ' It leaves the cleared display and ten zeros, and int32NumbersOnThisLine keeps its previous
    ' value.
    Select Case int32LottoType
      Case int32_XX_Pick3
        ReDim int32LottoArray(2)
        ' Next(1, n + 1) - 1 yields 0 through n - 1. Digits may repeat and are not sorted.
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf3 + 1) - 1
        int32LottoArray(1) = objRnd.Next(1, int32LargestOf3 + 1) - 1
        int32LottoArray(2) = objRnd.Next(1, int32LargestOf3 + 1) - 1
        subDisplayFirstThreeLotteryNumbers()
        int32NumbersOnThisLine = 3

      Case int32_XX_Pick4
        ReDim int32LottoArray(3)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf4 + 1) - 1
        int32LottoArray(1) = objRnd.Next(1, int32LargestOf4 + 1) - 1
        int32LottoArray(2) = objRnd.Next(1, int32LargestOf4 + 1) - 1
        int32LottoArray(3) = objRnd.Next(1, int32LargestOf4 + 1) - 1
        subDisplayFirstFourLotteryNumbers()
        int32NumbersOnThisLine = 4

      Case int32_AZ_WeeklyWinnings
        ReDim int32LottoArray(3)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf4 + 1)
        ' Values here are at least 1, so the zeros left by ReDim never block a candidate in
        ' Contains. The loop ends only if the largest value is at least the count drawn. Otherwise
        ' it retries forever. The same holds for every unique-draw loop below.
        For intC = 1 To 3                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf4 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf4 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order

        subDisplayFirstFourLotteryNumbers()
        int32NumbersOnThisLine = 4

      Case int32_FL_LuckyMoney, int32_TX_TexasTwoStep, int32_KY_CashBall, int32WeeklyGrand
        ReDim int32LottoArray(3)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf4 + 1)
        For intC = 1 To 3                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf4 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf4 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ' Preserve keeps the four sorted numbers. The bonus is drawn afterwards, so it is not
        ' sorted in and may equal one of the main numbers.
        ReDim Preserve int32LottoArray(4)

        int32LottoArray(4) = objRnd.Next(1, int32LargestOf1 + 1)

        subDisplayFirstFiveLotteryNumbers()
        int32NumbersOnThisLine = 5

      Case int32_FL_Fantasy5, int32_CA_Fantasy5, int32_MA_MassCash, int32_CT_Cash5, int32_IL_LuckyDayLotto, int32_GA_Fantasy5, _
         int32_OH_RollingCash5, int32_MI_Fantasy5, int32_PA_Cash5, int32_NJ_Cash5, int32_CGB_LottoHotPicks, int32_AZ_Fantasy5, int32_CO_Cash5, _
         int32_DE_Cash5, int32_IA_100KCash, int32_ID_WeeklyGrand, int32_IN_Cash5, int32_IN_MixMatch, int32_LA_Easy5, _
         int32_MD_BonusMatch5, int32_MN_Gopher5, int32_MN_NorthStarCash, int32_MO_ShowMeCash, int32_MT_Cash, int32_NE_Pick5, _
         int32_NM_RoadrunnerCash, int32_NC_Cash5, int32_OK_Cash5, int32_RI_WildMoney, int32_SC_PalmettoCash5, int32_SD_DakotaCash, _
         int32_VA_Cash5, int32_WA_Hit5, int32_WI_Badger5, int32_CGB_HealthLottery, int32_CLV_LatLoto, int32_CUA_LotoMaxima, _
         int32_CBR_Quina, int32_CPL_MiniLotto, int32_CHU_Lotto590, int32_CTW_Lotto539, int32_CIS_Lotto, _
         int32Millionaires, int32_CRU_Gosloto536, int32_AR_NSJ, int32_TX_CashFive, int32_CRO_Lotto540, int32_CTT_CashPot, int32_CGH_GhanaNatLottery, _
         int32_NY_TakeFive, int32_PA_TreasureHunt, int32_VA_MoneyBall

        ReDim int32LottoArray(4)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf5 + 1)
        For intC = 1 To 4                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf5 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf5 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order

        subDisplayFirstFiveLotteryNumbers()
        int32NumbersOnThisLine = 5

      Case int32_CES_Sunday554
        ReDim int32LottoArray(4)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf5 + 1)
        For intC = 1 To 4                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf5 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf5 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ReDim Preserve int32LottoArray(5)

        ' Unlike the other bonus draws, this one is zero-based, running from 0 through
        ' int32LargestOf1 - 1.
        int32LottoArray(5) = objRnd.Next(1, int32LargestOf1 + 1) - 1

        subDisplayFirstFiveLotteryNumbers()
        ' PadLeft(2) right-aligns single digits. Refresh repaints now rather than when the handler
        ' returns, so each number appears as it is drawn.
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 6

      Case int32Powerball, int32_CA_SuperLOTTOPlus, int32HotLotto, int32MegaMillions, int32MegaBucks, int32_CGB_Thunderball, int32_KS_SuperKansasCash, int32_TN_TennesseeCash, _
      int32_CZA_PowerBall, int32_CPH_PowerLotto, int32_CFR_Loto, int32LuckyForLife, int32_CGR_GreekJoker, int32_CVI_SuperLotto, int32_CTT_LottoPlus
        ReDim int32LottoArray(4)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf5 + 1)
        For intC = 1 To 4                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf5 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf5 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ReDim Preserve int32LottoArray(5)

        int32LottoArray(5) = objRnd.Next(1, int32LargestOf1 + 1)
        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 6

      Case int32_PA_Quinto
        ReDim int32LottoArray(4)
        For intC = 0 To 4                  'Generate the five numbers
          ' The five digits are independent, run from 0 through n - 1, may repeat and stay
          ' unsorted.
          intTemp = objRnd.Next(1, int32LargestOf5 + 1) - 1
          int32LottoArray(intC) = intTemp
        Next intC

        subDisplayFirstFiveLotteryNumbers()
        int32NumbersOnThisLine = 5

      Case int32_FL_FloridaLotto, int32_TX_LottoTexas, int32_MA_MegaBucks, int32_CT_Lotto, int32_IL_Lotto, int32DecadesOfDollars, int32WinForLife, int32_NY_Lotto, _
         int32_NY_SweetMillion, int32_OH_ClassicLotto, int32_MI_Lotto47, int32_PA_Match6, int32_NJ_Pick6Lotto, _
         int32_CCA_Lotto649, int32_CAU_Lotto645, int32_CCA_Lottario, int32_CES_Spanish649, int32_CGB_UKLotto, _
         int32_AZ_ThePick, int32_CO_Lotto, int32_DE_MultiWin, int32_IN_HoosierLotto, int32_LA_Lotto, int32_CTR_SayisalLoto, _
         int32_MD_MultiMatch, int32_MO_Lotto, int32_OR_Megabucks, int32_PR_Loto, int32_WA_Lotto, int32_WV_Cash25, _
         int32_WI_SuperCash, int32_WI_Megabucks, int32_CZA_Lotto649, int32_CZM_Lotto, int32_EU_VikingLotto, int32_CPH_GrandLotto, int32_CPH_Lotto642, _
         int32_CPH_MegaLotto, int32_CPH_SuperLotto, int32_CIE_IrishLotto, int32_CIE_DailyMillion, int32_CBR_MegaSena, _
         int32_CDK_WednesdayLotto, int32_CUA_SuperLoto, int32_CTR_SuperLoto, int32_CDE_Lotto649, int32_CPL_Lotto, int32_CHU_HatosLotto, _
         int32_CCA_Quebec49, int32_CHR_Loto645, int32_CSG_TOTO645, int32_CTW_Lotto649, int32_CCN_MarkSix, int32_CIN_SuperLotto, _
         int32_CJP_Loto6, int32_CGR_GreekLotto, int32_CRU_Gosloto645, int32_CRO_Lotto649, int32_CMU_Loto640, int32_CMY_MegaTOTO, int32_CMY_PowerTOTO, int32_CMY_SupremeTOTO

        ReDim int32LottoArray(5)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf6 + 1)
        For intC = 1 To 5                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf6 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf6 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 6

      Case int32_EU_Euromillions, int32_EU_EuroJackpot
        ReDim int32LottoArray(4)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf5 + 1)
        For intC = 1 To 4                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf5 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf5 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ReDim Preserve int32LottoArray(6)

        int32LottoArray(5) = objRnd.Next(1, int32LargestOf2 + 1)
        int32LottoArray(6) = objRnd.Next(1, int32LargestOf2 + 1)
        'Keep generating a random number until it's unique
        Do While int32LottoArray(5) = int32LottoArray(6)
          int32LottoArray(6) = objRnd.Next(1, int32LargestOf2 + 1)
        Loop

        'Manually sort the two "stars"
        If int32LottoArray(5) > int32LottoArray(6) Then
          intB = int32LottoArray(6)
          int32LottoArray(6) = int32LottoArray(5)
          int32LottoArray(5) = intB
        End If

        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        text7th.Text = int32LottoArray(6).ToString.PadLeft(2)
        text7th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 7

      Case int32WildCard2
        ReDim int32LottoArray(4)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf5 + 1)
        For intC = 1 To 4                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf5 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf5 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ReDim Preserve int32LottoArray(6)

        int32LottoArray(5) = objRnd.Next(1, int32LargestOf2 + 1)
        int32LottoArray(6) = objRnd.Next(1, int32LargestOf2 + 1)
        ' The suit index drives the colour of both boxes. Indexes 1 and 3 are D and H in "DCHS"
        ' and show red, while C and S show black.
        Select Case int32LottoArray(6)
          Case 1, 3
            text6th.ForeColor = Color.Red
            text7th.ForeColor = Color.Red
          Case 2, 4
            text6th.ForeColor = Color.Black
            text7th.ForeColor = Color.Black
        End Select

        subDisplayFirstFiveLotteryNumbers()
        ' Indexes 1 to 4 map to one letter each. A value above 4 would make Substring throw.
        text6th.Text = "JQKA".Substring(int32LottoArray(5) - 1, 1).ToString
        text6th.Refresh()
        subPlayWaveSound()
        text7th.Text = "DCHS".Substring(int32LottoArray(6) - 1, 1).ToString
        text7th.Refresh()
        subPlayWaveSound()
        ' The offsets are applied only after display. The stored rank becomes 201–204 and the suit
        ' 301–304, while the boxes keep the letters. The offsets of 400 and 500 below follow the
        ' same scheme.
        int32LottoArray(5) += 200
        int32LottoArray(6) += 300
        int32NumbersOnThisLine = 7

      Case int32_CNL_Lotto
        ReDim int32LottoArray(5)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf6 + 1)
        For intC = 1 To 5                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf6 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf6 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ReDim Preserve int32LottoArray(6)

        int32LottoArray(6) = objRnd.Next(1, int32LargestOf1 + 1)
        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        Select Case int32LottoArray(6)
          Case 1
            text7th.ForeColor = Color.Red
          Case 2
            text7th.ForeColor = Color.Orange
          Case 3
            text7th.ForeColor = Color.Gold
          Case 4
            text7th.ForeColor = Color.LawnGreen
          Case 5
            text7th.ForeColor = Color.DodgerBlue
          Case 6
            text7th.ForeColor = Color.Violet
        End Select
        ' int32LargestOf1 must not exceed 6 here, since each value selects one letter of "ROYGBP"
        ' and the colour set above.
        text7th.Text = "ROYGBP".Substring(int32LottoArray(6) - 1, 1).ToString
        text7th.Refresh()
        subPlayWaveSound()
        int32LottoArray(6) += 400
        int32NumbersOnThisLine = 7

      Case int32_CIL_NewLotto, int32_CCN_Welfare, int32_CNZ_Powerball, int32_CAU_Powerball, int32_CCH_SwissLotto, _
      int32_CIT_SuperEnalotto                                'No. of tickets required = 1
        ReDim int32LottoArray(5)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf6 + 1)
        For intC = 1 To 5                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf6 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf6 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ReDim Preserve int32LottoArray(6)

        int32LottoArray(6) = objRnd.Next(1, int32LargestOf1 + 1)
        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        text7th.Text = int32LottoArray(6).ToString.PadLeft(2)
        text7th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 7

      Case int32_CNZ_BigWednesday                                'No. of tickets required = 1
        ReDim int32LottoArray(5)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf6 + 1)
        For intC = 1 To 5                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf6 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf6 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order
        ReDim Preserve int32LottoArray(6)

        int32LottoArray(6) = objRnd.Next(1, int32LargestOf1 + 1)
        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        ' Only values 1 and 2 index "HT". A larger int32LargestOf1 would make Substring throw.
        text7th.Text = "HT".Substring(int32LottoArray(6) - 1, 1).ToString
        text7th.Refresh()
        subPlayWaveSound()
        int32LottoArray(6) += 500
        int32NumbersOnThisLine = 7

      Case int32_CCA_LottoMax, int32_CAU_OzLotto, int32_CHR_Loto739, int32_CRU_Gosloto749, _
        int32_CNO_Lotto, int32_CSE_Lotto, int32_CFI_Lotto, int32_CDK_SaturdayLotto

        ReDim int32LottoArray(6)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf7 + 1)
        For intC = 1 To 6                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf7 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf7 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order

        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        text7th.Text = int32LottoArray(6).ToString.PadLeft(2)
        text7th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 7

      Case int32_CDE_Super6                                'No. of tickets required = 1
        ReDim int32LottoArray(5)
        ' Each of the six digits is independent, runs from 0 through n - 1 and may repeat. Spiel77
        ' below does the same with seven digits.
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf6 + 1) - 1
        int32LottoArray(1) = objRnd.Next(1, int32LargestOf6 + 1) - 1
        int32LottoArray(2) = objRnd.Next(1, int32LargestOf6 + 1) - 1
        int32LottoArray(3) = objRnd.Next(1, int32LargestOf6 + 1) - 1
        int32LottoArray(4) = objRnd.Next(1, int32LargestOf6 + 1) - 1
        int32LottoArray(5) = objRnd.Next(1, int32LargestOf6 + 1) - 1
        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 6

      Case int32_CFR_JokerPlus, int32_CDE_Spiel77                                'No. of tickets required = 1
        ReDim int32LottoArray(6)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf7 + 1) - 1
        int32LottoArray(1) = objRnd.Next(1, int32LargestOf7 + 1) - 1
        int32LottoArray(2) = objRnd.Next(1, int32LargestOf7 + 1) - 1
        int32LottoArray(3) = objRnd.Next(1, int32LargestOf7 + 1) - 1
        int32LottoArray(4) = objRnd.Next(1, int32LargestOf7 + 1) - 1
        int32LottoArray(5) = objRnd.Next(1, int32LargestOf7 + 1) - 1
        int32LottoArray(6) = objRnd.Next(1, int32LargestOf7 + 1) - 1
        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        text7th.Text = int32LottoArray(6).ToString.PadLeft(2)
        text7th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 7

      Case int32_CUA_SecondOfLuck                               'there are six numbers (hours & minutes) in this lottery
        ReDim int32LottoArray(5)
        int32LottoArray(0) = objRnd.Next(1, 24 + 1) - 1              '1st number is the hours so the largest number is 23 (due to 24 hrs/day)
        int32LottoArray(2) = objRnd.Next(1, 60 + 1) - 1              'Minute digits can only go as high as 59 min - for each of the 3 numbers
        int32LottoArray(4) = objRnd.Next(1, 60 + 1) - 1

        'Since the three "number pairs" are seconds (min/sec) minutes (min/sec) hours (min/sec), if a seconds number is single digit, 
        'we need to add the 0 to the front of the digit

        For intC = 0 To 4 Step 2
          ' intA is reused here. Its earlier value fed only the seed, which is already built.
          intA = int32LottoArray(intC)
          ' Splits each value at an even index into a tens digit there and a units digit at the
          ' next index. For example, 37 becomes 3, 7 and 5 becomes 0, 5.
          Select Case intA
            Case 0 To 9
              int32LottoArray(intC) = 0
              int32LottoArray(intC + 1) = intA          'put the single digit number back into the array
            Case 10 To 99
              int32LottoArray(intC) = intA \ 10
              int32LottoArray(intC + 1) = intA Mod 10
          End Select
        Next intC
        subDisplayFirstSixLotteryNumbersInPairs()
        int32NumbersOnThisLine = 6


      Case 9999   'place holder for this lottery which has not been developed yet
        ReDim int32LottoArray(8)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf9 + 1)
        For intC = 1 To 8                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf9 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf9 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order

        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        text7th.Text = int32LottoArray(6).ToString.PadLeft(2)
        text7th.Refresh()
        subPlayWaveSound()
        text8th.Text = int32LottoArray(7).ToString.PadLeft(2)
        text8th.Refresh()
        subPlayWaveSound()
        text9th.Text = int32LottoArray(8).ToString.PadLeft(2)
        text9th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 9

      Case int32_IN_QuickDraw, int32_MT_10Spot, int32_WA_DailyKeno, int32_CCA_Banco
        ReDim int32LottoArray(9)
        int32LottoArray(0) = objRnd.Next(1, int32LargestOf10 + 1)
        For intC = 1 To 9                  'Generate the 1st number
          intTemp = objRnd.Next(1, int32LargestOf10 + 1)               'then generate all successive numbers
          Do While int32LottoArray.Contains(intTemp)               'Keep generating a random number until it's unique
            intTemp = objRnd.Next(1, int32LargestOf10 + 1)
          Loop
          int32LottoArray(intC) = intTemp
        Next intC

        Array.Sort(int32LottoArray)     'Sorts specified array in ascending order

        subDisplayFirstFiveLotteryNumbers()
        text6th.Text = int32LottoArray(5).ToString.PadLeft(2)
        text6th.Refresh()
        subPlayWaveSound()
        text7th.Text = int32LottoArray(6).ToString.PadLeft(2)
        text7th.Refresh()
        subPlayWaveSound()
        text8th.Text = int32LottoArray(7).ToString.PadLeft(2)
        text8th.Refresh()
        subPlayWaveSound()
        text9th.Text = int32LottoArray(8).ToString.PadLeft(2)
        text9th.Refresh()
        subPlayWaveSound()
        text10th.Text = int32LottoArray(9).ToString.PadLeft(2)
        text10th.Refresh()
        subPlayWaveSound()
        int32NumbersOnThisLine = 10

      ' These category entries draw nothing.
      Case int32_US_StateLotteries, int32_US_MultiStateLotteries

      Case int32_World_Lotteries

    End Select

    ' Save turns on only while fewer than 20 lines are saved. The print controls turn on
    ' regardless of that count.
    If booLicensed = True Then
      If int32NumOfSavedLines < 20 Then
        bttnSave.Enabled = True
      End If
      bttnPrint.Enabled = True
      Save4PrintingMenuItem.Enabled = True
      PrintMenuItem2.Enabled = True
      checkboxPrintDates.Enabled = True
      bttnSave.ImageIndex = 0      'wake up the Save button when a new number is generated
    End If

    'Enable the generate button
    Me.buttonGenNums.Enabled = True

  End Sub      'End of the Generate Numbers button click event

#End Region

End Class
End Namespace
