' Generates one line of lottery numbers when the generate button is clicked, and shows them one by
' one in the ball text boxes. It first refuses to run in trial mode outside the special date mode.
' It then builds a repeatable integer seed from the last two hex digits of the processor ID, the
' day count, the combobox date and the mode's selector. That seed drives a fresh Random, which
' fills the form-level int32LottoArray in the layout the selected game needs. Along the way it
' sets the form fields int32NumbersOnThisLine, stringCol2SavedAtGenTime, int32Date,
' stringSpecialDay and stringSpecialMonth, and when licensed it enables saving and printing.
Namespace Lottra
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

#Region "Button Actions"

#Region "GenerateNumbers"


    ''' <summary>
    ''' Runs entirely on the UI thread in a fixed order: trial check, disable the button, build the
    ''' seed, clear the display, fill the array, show each value with a sound, then re-enable
    ''' controls. The sleeps and sound calls block the form while they run, so no other input is
    ''' handled until the handler returns.
    ''' </summary>
    Private Sub buttonGenNums_Click(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles buttonGenNums.Click

        Dim dateStart As DateTime, tspResultOfTwoDates As TimeSpan
        Dim int32TimeDifInDays As Int32
        Dim int32DayOfYear As Int32
        Dim int32DateCPmil As Int32
        ' Step 2 overwrites this on every path that gets past the trial check, so the initial 0 is
        ' never used in a seed.
        Dim int32CPUMod300Random As Int32 = 0, int32Temp As Int32
        Dim int32StartingSeed As Int32
        Dim int32FinalSeed As Int32
        Dim randomNumberGenerator As Random
        Dim int32TwoDigitValue As Int32
        Dim stringTempDate As String

        ' Both strings are replaced by getCPU_ID and Substring before they are read. The empty
        ' initial values only keep them defined until then.
        Dim strCPU_ID As String = ""
        Dim strLastTwoDigitsOfCPUID As String = ""

        '*************************************************************************************************
        '*************************************************************************************************
        '*************************************************************************************************
        '**************************************************************************************************
        ' Step 1)
        '/////////////////////////////////////////////////////////////////
        ' Preparation For Generating Numbers
        '-----------------------------------------------------------------

        'If the trial period is active and Lottra is not running in the Special Date Mode, notify
        'the user
        If booTrial And (stringCurrentMode <> "Spec. Date") Then
            ' Trial users may only generate in the special date mode, where the seed depends on
            ' the chosen date, so the same date gives the same set.
            MessageBox.Show("During the trial period, numbers can only be generated in the Special" _
         & System.Environment.NewLine & "Date mode.  Lottra must be be registered in order to use the other modes." _
         & System.Environment.NewLine, "Trial Period Active", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Leaving here comes before the button is disabled, so the button stays usable. The
            ' array, the labels and the displayed balls are left as they were.
            Exit Sub
        End If

        ' The button stays disabled until the last statement of the handler. An exception thrown
        ' anywhere in between leaves it disabled, because no other path in this method turns it
        ' back on.
        buttonGenNums.Enabled = False

        '*************************************************************************************************
        '*************************************************************************************************
        '*************************************************************************************************
        '**************************************************************************************************
        ' Step 2)
        '/////////////////////////////////////////////////////////////////
        ' Work with Modifications to Base Seed
        '-----------------------------------------------------------------

        'last CPU #
        'locate the last 2 digits of the ProcessorId.  The last two hex digits
        'of the ID are multiplied by 300 to create a base number.
        'This becomes a vital part of the computation.
        strCPU_ID = getCPU_ID()
        ' getCPU_ID must return at least two characters; a shorter string makes Substring throw
        ' ArgumentOutOfRangeException. Only the last two characters are used, for example "3F"
        ' from an ID ending in those two characters.
        strLastTwoDigitsOfCPUID = strCPU_ID.Substring(strCPU_ID.Length - 2, 2)
        'convert the hex value into it's decimal equivalent, then multiplied the value by 300
        int32CPUMod300Random = CType("&H" & strLastTwoDigitsOfCPUID, Int32) * 300

        ' Without multiple numbers per day the starting seed depends only on the machine and the
        ' game, so repeated clicks on the same day repeat the same set. With it, the seed changes
        ' every second.
        If (Not booleanMultipleNumbersPerDay) Then
            ' Example: a lotto type of 12 plus 18900 gives 18912. Every seed formula below keeps
            ' only the starting seed Mod 1000, here 912.
            int32StartingSeed = (int32LottoType + int32CPUMod300Random)
        Else
            ' The seconds elapsed since midnight become the starting seed
            int32StartingSeed = CType(DateTime.Now.TimeOfDay.TotalSeconds.ToString(), Int32)
        End If

        '*****************************************************************************************************
        '**  Step 3)
        '**  Working With TimeDifInDays
        'Take the difference in days between December 31, 1899 and the current day.
        dateStart = #12/31/1899#
        ' Both dates fall at midnight, so TotalDays is a whole number. int32TimeDifInDays
        ' therefore holds whole days since the start date.
        tspResultOfTwoDates = DateTime.Today - dateStart
        ' Both dates are midnights, so the span is a whole number of days. The day after the start
        ' date gives 1. The count grows by one each day, so the date-based modes get a new seed
        ' daily.
        int32TimeDifInDays = CType(tspResultOfTwoDates.TotalDays, Int32)

        ' The special date mode replaces the rules for true randomness with a deterministic 
        ' result.  That is to say a particular date will always produces the exact same set of numbers 
        ' every time that it is generated.

        'Day Of Year ****************************************************
        int32DayOfYear = DateTime.Now.DayOfYear

        ' Set stringDate to reflect the date selected in the comboboxes
        ' Read the comboboxes one last time.
        stringDate = comboboxYear.SelectedItem.ToString _
              & comboboxMonth.SelectedItem.ToString _
              & comboboxDay.SelectedItem.ToString
        ' Blanks in the combined combobox text become zeros, so padded items such as " 7" read as
        ' "07". The whole text must then be digits, or the conversions below throw
        ' InvalidCastException.
        stringTempDate = stringDate.Replace(" ", "0")
        ' The first character less one, times a million. For the digits "31415926" this gives (3 −
        ' 1) × 1000000 = 2000000. A leading "1" gives 0.
        int32DateCPmil = (CType(stringTempDate.Substring(0, 1), Int32) - 1) * 1000000

        ' Drops the first two characters and keeps the next six, so the text must be at least
        ' eight characters long. "31415926" becomes "415926".
        stringTempDate = stringTempDate.Substring(2, 6)
        ' int32Date is a form field, so the last value stays available after the handler returns.
        ' In the example it is 415926.
        int32Date = CType(stringTempDate, Int32)

        ' Pads the day to two digits: "7" becomes "07" and then "07"; "12" becomes "012" and then
        ' "12". This text uses comboboxDay.Text, not SelectedItem.
        stringSpecialDay = "0" + comboboxDay.Text.Trim
        stringSpecialDay = stringSpecialDay.Substring(stringSpecialDay.Length - 2)

        ' Same two-digit padding for the month, e.g. "3" gives "03". Both padded values go into
        ' the special date label below.
        stringSpecialMonth = "0" + comboboxMonth.Text.Trim
        stringSpecialMonth = stringSpecialMonth.Substring(stringSpecialMonth.Length - 2)

        'Final seed for the current mode
        Select Case stringCurrentMode
            ' Each mode packs its own input into the high digits and the starting seed Mod 1000
            ' into the last three. A mode not listed here leaves int32FinalSeed at its default of
            ' 0, and stringCol2SavedAtGenTime keeps its previous text.
            Case stringconstLottralogy
                ' Mod binds tighter than +, so only the last three digits of the starting seed are
                ' added. Example: selector 2 and 45000 days give (300000 + 45000) × 1000 + 912 =
                ' 345000912. The result must stay under Int32.MaxValue, 2147483647.
                int32FinalSeed = (((int32LottralogySignSelector + 1) * 100000) + int32TimeDifInDays) * 1000 + int32StartingSeed Mod 1000
                ' Stores the sign name, trimmed, in the form field, so the label describes the
                ' mode that was active when these numbers were made.
                stringCol2SavedAtGenTime = stringLottralogyNameArray(int32LottralogySignSelector).Trim + "  -"

            Case stringconstSpecialDate
                ' The day count is not used here, so the same chosen date gives the same seed on
                ' any day. Example: (415926 + 2000000) × 1000 + 912 = 2415926912 exceeds
                ' Int32.MaxValue. The sum in parentheses must stay at or below 2147483 for the
                ' product to fit.
                int32FinalSeed = (int32Date + int32DateCPmil) * 1000 + int32StartingSeed Mod 1000
                ' Builds the label as month/day/year from the padded month and day and the year
                ' text, followed by "  -".
                stringCol2SavedAtGenTime = _
                        stringSpecialMonth & "/" & stringSpecialDay _
                        & "/" & comboboxYear.Text & "  -"

            Case stringconstCZodiac
                ' Same layout as the Lottralogy seed but keyed on int32CZodiacSignSelector:
                ' selector 0 and 45000 days give 145000000 plus the last three digits of the
                ' starting seed.
                int32FinalSeed = ((int32CZodiacSignSelector + 1) * 100000 + int32TimeDifInDays) * 1000 + int32StartingSeed Mod 1000
                ' The label carries the sign name and the selected year, since both go into the
                ' date shown for this mode.
                stringCol2SavedAtGenTime = stringCZodiacNameArray(int32CZodiacSignSelector).Trim + " " _
                        & comboboxYear.SelectedItem.ToString + "  -"

            Case stringconstLuckyNum

                ' Pads the lucky number with zeros on the right to nine characters: 42 becomes
                ' "420000000". A ten-digit number loses its last digit.
                stringLuckyNum = (int32LuckyNum.ToString + "000000000").Substring(0, 9)
                ' Unlike the other modes, the lucky number is not multiplied by 1000. Example:
                ' 420000000 + 45000 × 1000 + 912 = 465000912. Large lucky numbers plus the day
                ' term must stay under Int32.MaxValue.
                int32FinalSeed = CType(stringLuckyNum, Int32) + int32TimeDifInDays * 1000 + int32StartingSeed Mod 1000
                ' Stores the lucky number itself, not the padded text, in the label, e.g. "LN=42
                ' -".
                stringCol2SavedAtGenTime = "LN=" & int32LuckyNum & "  -"
        End Select

        '**************************************************************************************************
        '**************************************************************************************************
        '**************************************************************************************************
        '**************************************************************************************************
        'Step 4)
        '/////////////////////////////////////////////////////////////////
        '  Generate Random Numbers
        '-----------------------------------------------------------------

        Dim int32Slot As Int32

        '(Is re-created each time, so the same seed gives the same set of numbers)
        randomNumberGenerator = New Random(int32FinalSeed)

        ' Reset the array based on the maximum number of balls per game, currently 10
        ReDim int32LottoArray(int32ArrayUpperBound)
        ' After the ReDim the array has int32ArrayUpperBound + 1 slots. int32TotalNumOfBalls must
        ' not be larger than that, or Clear throws ArgumentException.
        Array.Clear(int32LottoArray, 0, int32TotalNumOfBalls)

        'Clear the numbers displayed before the new numbers are generated
        subClearAllLotteryNumbers()

        ' A 300 ms pause on the UI thread between clearing and showing the new numbers. No clicks
        ' or keys are handled during it.
        Threading.Thread.Sleep(300)
        '**************************************************************************************************
        '**************************************************************************************************
        '**************************************************************************************************
        '**************************************************************************************************

        Select Case int32LottoType

            ' Each Case below resizes the array for its game, fills it from the seeded generator,
            ' shows the values, and sets int32NumbersOnThisLine. The number and order of Next
            ' calls matter: changing either changes every number that a given seed produces.
            Case int32_XX_Pick2
                ' Reset the int32LottoArray to shrink it to it's actual size.
                ReDim int32LottoArray(2)

                ' Next(1, max + 1) − 1 yields 0 to max − 1. With int32LargestOf2 = 10 each digit
                ' is 0 to 9. Duplicates are allowed, and the order is left unsorted.
                int32LottoArray(0) = (randomNumberGenerator.Next(1, int32LargestOf2 + 1) - 1)
                int32LottoArray(1) = (randomNumberGenerator.Next(1, int32LargestOf2 + 1) - 1)

                ' Passes the range to subShow2Balls as text, before the two digits are shown.
                subShow2Balls(int32LargestOf2.ToString())
                Threading.Thread.Sleep(300)
                ' PadLeft(2) right-aligns single digits, so 7 shows as " 7" and lines up under
                ' two-digit values.
                textboxBall5.Text = int32LottoArray(0).ToString.PadLeft(2)
                ' Refresh repaints the box at once. The handler does not return to the message
                ' loop between balls, so without it every ball would appear together at the end.
                textboxBall5.Refresh()
                ' Plays the sound after each ball appears, which together with the Refresh gives
                ' the one-by-one reveal.
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()

                ' Only two values are counted even though the array was redimensioned with three
                ' slots.
                int32NumbersOnThisLine = 2

            Case int32_XX_Pick3
                ReDim int32LottoArray(3)
                int32LottoArray(0) = (randomNumberGenerator.Next(1, int32LargestOf3 + 1) - 1)
                int32LottoArray(1) = (randomNumberGenerator.Next(1, int32LargestOf3 + 1) - 1)
                int32LottoArray(2) = (randomNumberGenerator.Next(1, int32LargestOf3 + 1) - 1)
                ' The fourth slot is the sum of the three digits: 3, 7 and 9 give 19. It is shown
                ' after the digits and counted as a fourth number.
                int32LottoArray(3) = int32LottoArray(0) + int32LottoArray(1) + int32LottoArray(2)

                Threading.Thread.Sleep(300)
                textboxBall4.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()

                ' Four values on this line: the three digits and their sum.
                int32NumbersOnThisLine = 4

            Case int32_XX_Pick4
                ReDim int32LottoArray(3)
                ' Four independent digits, 0 to int32LargestOf4 − 1, kept in draw order rather
                ' than sorted.
                int32LottoArray(0) = (randomNumberGenerator.Next(1, int32LargestOf4 + 1) - 1)
                int32LottoArray(1) = (randomNumberGenerator.Next(1, int32LargestOf4 + 1) - 1)
                int32LottoArray(2) = (randomNumberGenerator.Next(1, int32LargestOf4 + 1) - 1)
                int32LottoArray(3) = (randomNumberGenerator.Next(1, int32LargestOf4 + 1) - 1)

                Threading.Thread.Sleep(300)
                textboxBall4.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()

                int32NumbersOnThisLine = 4

            Case int32_XX_Pick5
                ReDim int32LottoArray(4)
                ' Five independent digits. Layouts with fewer values start at a higher ball box,
                ' so a line stays right-aligned, here in boxes 3 to 7.
                int32LottoArray(0) = (randomNumberGenerator.Next(1, int32LargestOf5 + 1) - 1)
                int32LottoArray(1) = (randomNumberGenerator.Next(1, int32LargestOf5 + 1) - 1)
                int32LottoArray(2) = (randomNumberGenerator.Next(1, int32LargestOf5 + 1) - 1)
                int32LottoArray(3) = (randomNumberGenerator.Next(1, int32LargestOf5 + 1) - 1)
                int32LottoArray(4) = (randomNumberGenerator.Next(1, int32LargestOf5 + 1) - 1)

                Threading.Thread.Sleep(300)
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()

                int32NumbersOnThisLine = 5

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Arizona Weekly Winnings: four different numbers
            Case int32_AZ_WeeklyWinnings

                ReDim int32LottoArray(3)
                ' The first number needs no duplicate check. Drawing starts at 1, so it lies in 1
                ' to int32LargestOf4.
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf4 + 1)


                ' The first number on the line is in the array already so the generated
                ' numbers are saved starting with slot 1 not 0.
                ' A number that is already in the array is generated again.
                For int32Slot = 1 To 3
                    ' Draws again until the value is not already present. Slots not yet filled
                    ' still hold 0, and every draw is at least 1, so those zeros never cause a
                    ' false match. The range must hold at least four values, or this loop never
                    ' ends.
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf4 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                ' Sorts ascending, so the boxes show the numbers from smallest to largest
                ' regardless of draw order.
                Array.Sort(int32LottoArray)

                Threading.Thread.Sleep(300)
                textboxBall4.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()

                ' Four values on this line, all distinct.
                int32NumbersOnThisLine = 4


            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Four different numbers and one bonus ball
            Case int32_FL_LuckyMoney, int32_TX_TexasTwoStep, int32_KY_CashBall, _
                 int32WeeklyGrand, int32_MT_BigSky

                ReDim int32LottoArray(3)
                ' Four distinct numbers from 1 to int32LargestOf4, then one bonus ball from its
                ' own range.
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf4 + 1)

                ' The first number on the line is in the array already so the generated
                ' numbers are saved starting with slot 1 not 0.
                ' A number that is already in the array is generated again.
                For int32Slot = 1 To 3
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf4 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                ' Sorting happens before the array grows, so the bonus ball stays in the last slot
                ' and is not mixed into the ordered numbers.
                Array.Sort(int32LottoArray)

                'Enlarge the array for the bonus ball
                ReDim Preserve int32LottoArray(4)
                ' The bonus is drawn from 1 to int32LargestOf1 without checking the main numbers,
                ' so it may repeat one of them.
                int32LottoArray(4) = randomNumberGenerator.Next(1, int32LargestOf1 + 1)
                Threading.Thread.Sleep(300)
                ' The four sorted numbers go into boxes 3 to 6, and the bonus into box 7.
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)

                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()

                ' Five values, counting the bonus ball.
                int32NumbersOnThisLine = 5


            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Five different numbers
            Case int32_FL_Fantasy5, int32_CA_Fantasy5, int32_MA_MassCash, _
                int32_CT_Cash5, int32_IL_LuckyDayLotto, int32_GA_Fantasy5, _
                int32_OH_RollingCash5, int32_MI_Fantasy5, int32_PA_Cash5, _
                int32_NJ_Cash5, int32_CGB_LottoHotPicks, int32_AZ_Fantasy5, _
                int32_CO_Cash5, int32_DE_Cash5, int32_IA_100KCash, _
                int32_ID_WeeklyGrand, int32_IN_Cash5, int32_IN_MixMatch, int32_LA_Easy5, _
                int32_MD_BonusMatch5, int32_MN_Gopher5, int32_MN_NorthStarCash, _
                int32_MO_ShowMeCash, int32_MT_Cash, int32_NE_Pick5, int32_NM_RoadrunnerCash, _
                int32_NC_Cash5, int32_OK_Cash5, int32_RI_WildMoney, int32_WY_CowboyDraw, _
                int32_SC_PalmettoCash5, int32_SD_DakotaCash, int32_VA_Cash5, _
                int32_WA_Hit5, int32_WI_Badger5, _
                int32_CGB_HealthLottery, int32_CLV_LatLoto, int32_CUA_LotoMaxima, _
                int32_CBR_Quina, int32_CPL_MiniLotto, int32_CHU_Lotto590, _
                int32_CTW_Lotto539, int32_CIS_Lotto, int32Millionaires, _
                int32_CRU_Gosloto536, int32_AR_NSJ, int32_TX_CashFive, int32_CRO_Lotto540, _
                int32_CTT_CashPot, int32_CGH_GhanaNatLottery, int32_NY_TakeFive, _
                int32_PA_TreasureHunt, int32_VA_MoneyBall, int32_CMX_Chispazo

                ' Five distinct numbers from 1 to int32LargestOf5, using the same redraw loop as
                ' above. int32LargestOf5 must be at least 5.
                ReDim int32LottoArray(4)

                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf5 + 1)

                ' Slots 1 to 4 are filled by redrawing until each value is new.
                For int32Slot = 1 To 4
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf5 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                ' Ascending order for display in boxes 3 to 7.
                Array.Sort(int32LottoArray)

                Threading.Thread.Sleep(300)
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()

                int32NumbersOnThisLine = 5

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Five different numbers and one bonus ball starting at 0
            Case int32_CES_Sunday554
                ReDim int32LottoArray(4)
                ' Five distinct numbers, then a bonus ball whose range starts at 0 instead of 1.
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf5 + 1)

                For int32Slot = 1 To 4
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf5 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next
                Array.Sort(int32LottoArray)
                'Enlarge the array for the bonus ball
                ReDim Preserve int32LottoArray(5)
                ' Subtracting 1 shifts the bonus to 0 to int32LargestOf1 − 1. With a largest value
                ' of 10 it is 0 to 9.
                int32LottoArray(5) = (randomNumberGenerator.Next(1, int32LargestOf1 + 1) - 1)

                Threading.Thread.Sleep(300)
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()

                ' Six values: five main numbers plus the bonus.
                int32NumbersOnThisLine = 6

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Five different numbers and one bonus ball
            Case int32Powerball, int32_CA_SuperLOTTOPlus, int32HotLotto, _
                int32MegaMillions, int32MegaBucks, int32_CGB_Thunderball, _
                int32_KS_SuperKansasCash, int32_TN_TennesseeCash, int32_CZA_PowerBall, _
                int32Cash4Life, int32_CPH_PowerLotto, int32_CFR_Loto, _
                int32_CGR_GreekJoker, int32_CVI_SuperLotto, int32_CTT_LottoPlus, _
                int32LuckyForLife, int32_PR_Loto

                ' Five distinct main numbers followed by a bonus ball from 1 upward.
                ReDim int32LottoArray(4)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf5 + 1)

                For int32Slot = 1 To 4
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf5 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next
                Array.Sort(int32LottoArray)

                'Enlarge the array for the bonus ball
                ReDim Preserve int32LottoArray(5)
                ' The bonus is 1 to int32LargestOf1 and is drawn after sorting, so it remains in
                ' slot 5 and may equal a main number.
                int32LottoArray(5) = (randomNumberGenerator.Next(1, int32LargestOf1 + 1))

                Threading.Thread.Sleep(300)
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()

                ' Six values, shown in boxes 3 to 8.
                int32NumbersOnThisLine = 6

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            'Pennsylvania Quinto
            Case int32_PA_Quinto

                ' Quinto fills five digits of 0 to int32LargestOf5 − 1 with duplicates allowed,
                ' and leaves them unsorted.
                ReDim int32LottoArray(4)
                For int32Slot = 0 To 4
                    int32LottoArray(int32Slot) = (randomNumberGenerator.Next(1, int32LargestOf5 + 1) - 1)
                Next

                Threading.Thread.Sleep(300)
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()

                ' Five values on this line.
                int32NumbersOnThisLine = 5

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Six different numbers
            Case int32_FL_FloridaLotto, int32_TX_LottoTexas, int32_MA_MegaBucks, _
                int32_CT_Lotto, int32_IL_Lotto, int32DecadesOfDollars, int32WinForLife, _
                int32_NY_Lotto, int32_OH_ClassicLotto, int32_MI_Lotto47, _
                int32_GA_JumboBucks, int32_PA_Match6, int32_NJ_Pick6Lotto, _
                int32_CCA_Lotto649, int32_CAU_Lotto645, int32_CCA_Lottario, _
                int32_CES_Spanish649, int32_CGB_UKLotto, int32_AZ_ThePick, _
                int32_CO_Lotto, int32_DE_MultiWin, int32_IN_HoosierLotto, _
                int32_LA_Lotto, int32_CTR_SayisalLoto, int32_MD_MultiMatch, _
                int32_MO_Lotto, int32_OR_Megabucks, int32_WA_Lotto, _
                int32_WV_Cash25, int32_WI_SuperCash, int32_WI_Megabucks, _
                int32_CZA_Lotto649, int32_CZM_Lotto, int32_EU_VikingLotto, int32_CPH_GrandLotto, _
                int32_CPH_Lotto642, int32_CPH_MegaLotto, int32_CPH_SuperLotto, _
                int32_CIE_IrishLotto, int32_CIE_DailyMillion, int32_CBR_MegaSena, _
                int32_CDK_WednesdayLotto, int32_CUA_SuperLoto, int32_CTR_SuperLoto, _
                int32_CDE_Lotto649, int32_CPL_Lotto, int32_CHU_HatosLotto, _
                int32_CCA_Quebec49, int32_CHR_Loto645, int32_CSG_TOTO649, _
                int32_CTW_Lotto649, int32_CCN_MarkSix, int32_CIN_SuperLotto, _
                int32_CJP_Loto6, int32_CGR_GreekLotto, int32_CRU_Gosloto645, _
                int32_CRO_Lotto649, int32_CMU_Loto640, int32_CMY_GrandTOTO, _
                int32_CMY_PowerTOTO, int32_CMY_SupremeTOTO

                ' Six distinct numbers from 1 to int32LargestOf6, sorted. int32LargestOf6 must be
                ' at least 6 for the redraw loop to finish.
                ReDim int32LottoArray(5)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf6 + 1)

                For int32Slot = 1 To 5
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf6 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)

                Threading.Thread.Sleep(300)
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()
                ' Six values, shown in boxes 3 to 8.
                int32NumbersOnThisLine = 6

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            'Five different numbers with 2 bonus balls
            Case int32_EU_Euromillions, int32_EU_EuroJackpot  'Euro Jackpot same as Euromillions

                ' Five distinct main numbers from 1 to int32LargestOf5, then two bonus balls from
                ' 1 to int32LargestOf2.
                ReDim int32LottoArray(4)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf5 + 1)

                For int32Slot = 1 To 4
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf5 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)

                '**********************************************************************
                ' Enlarge the array for the two bonus balls
                ReDim Preserve int32LottoArray(6)
                ' The main numbers are already sorted, so slots 5 and 6 hold only the bonus balls.
                int32LottoArray(5) = randomNumberGenerator.Next(1, int32LargestOf2 + 1)

                int32LottoArray(6) = randomNumberGenerator.Next(1, int32LargestOf2 + 1)

                'The two bonus balls must be different
                While int32LottoArray(5) = int32LottoArray(6)
                    ' Redraws the second bonus until it differs from the first, so int32LargestOf2
                    ' must be at least 2.
                    int32LottoArray(6) = randomNumberGenerator.Next(1, int32LargestOf2 + 1)
                End While

                'Show the smaller bonus ball first
                If int32LottoArray(5) > int32LottoArray(6) Then
                    ' Swaps the bonus balls into ascending order, e.g. 9 and 3 become 3 and 9.
                    ' Int32Temp is reused here as the swap variable.
                    int32Temp = int32LottoArray(6)
                    int32LottoArray(6) = int32LottoArray(5)
                    int32LottoArray(5) = int32Temp
                End If
                '*************************************************************************************


                Threading.Thread.Sleep(300)
                ' Seven values use boxes 2 to 8. The five main numbers come first, then the two
                ' bonus balls.
                textboxBall2.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(6).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()
                ' Seven values: five main and two bonus.
                int32NumbersOnThisLine = 7


            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Six different numbers and a colour bonus ball
            Case int32_CNL_Lotto

                ' Six distinct numbers, then a bonus index from 1 to int32LargestOf1 that is shown
                ' as a coloured letter rather than a number.
                ReDim int32LottoArray(5)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf6 + 1)

                For int32Slot = 1 To 5
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf6 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)
                'Enlarge the array for the bonus ball
                ReDim Preserve int32LottoArray(6)

                ' The bonus index is drawn after sorting, so the six main numbers stay ordered.
                int32LottoArray(6) = randomNumberGenerator.Next(1, int32LargestOf1 + 1)

                Threading.Thread.Sleep(300)
                textboxBall2.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()


                ' Maps indexes 1 to 6 to a colour. Any other value leaves ForeColor as it was. The
                ' colour set here is not put back in this method, so a later game that shows box 8
                ' keeps it unless other code resets it.
                Select Case int32LottoArray(6)
                    Case 1
                        textboxBall8.ForeColor = Color.Red
                    Case 2
                        textboxBall8.ForeColor = Color.Orange
                    Case 3
                        textboxBall8.ForeColor = Color.Gold
                    Case 4
                        textboxBall8.ForeColor = Color.LawnGreen
                    Case 5
                        textboxBall8.ForeColor = Color.DodgerBlue
                    Case 6
                        textboxBall8.ForeColor = Color.Violet
                End Select

                ' Shows the character at position index − 1, so index 1 shows the first character.
                ' stringROYGBP must be at least int32LargestOf1 characters long.
                textboxBall8.Text = stringROYGBP.Substring(int32LottoArray(6) - 1, 1)

                textboxBall8.Refresh()
                subPlayWaveSound()

                'use to see powerball/megaball/winning colors
                int32LottoArray(6) += 400

                ' Slot 6 has just been shifted by 400, so an index of 3 is now stored as 403.
                ' Anything reading int32LottoArray after this handler sees the shifted value,
                ' while box 8 shows the letter.
                int32NumbersOnThisLine = 7


            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Six different numbers and one bonus ball
            Case int32_CIL_NewLotto, int32_CCN_Welfare, int32_CNZ_Powerball, _
                int32_CAU_Powerball, int32_CCH_SwissLotto, _
                int32_CIT_SuperEnalotto, int32_CMX_Melate

                ' Six distinct numbers, then a bonus from 1 to int32LargestOf1.
                ReDim int32LottoArray(5)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf6 + 1)

                For int32Slot = 1 To 5
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf6 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)
                'Enlarge the array for the bonus ball
                ReDim Preserve int32LottoArray(6)

                ' The bonus is not checked against the six main numbers, so it may repeat one of
                ' them.
                int32LottoArray(6) = randomNumberGenerator.Next(1, int32LargestOf1 + 1)

                Threading.Thread.Sleep(300)
                textboxBall2.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(6).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()

                ' Seven values, shown in boxes 2 to 8.
                int32NumbersOnThisLine = 7

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Six different numbers and one bonus ball starting at 0
            Case int32_CKE_Lotto

                ' Six distinct numbers from 1 upward, then a bonus whose range starts at 0.
                ReDim int32LottoArray(5)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf6 + 1)

                For int32Slot = 1 To 5
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf6 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)
                ReDim Preserve int32LottoArray(6)
                ' Next(0, max) gives 0 to max − 1, the same range as Next(1, max + 1) − 1 used
                ' elsewhere. With a largest value of 10 it is 0 to 9.
                int32LottoArray(6) = randomNumberGenerator.Next(0, int32LargestOf1)

                Threading.Thread.Sleep(300)
                textboxBall2.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(6).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()

                ' Seven values, counting the zero-based bonus.
                int32NumbersOnThisLine = 7


            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Six different numbers followed by a letter
            Case int32_CNZ_BigWednesday

                ' Six distinct numbers, then an index that box 8 shows as a letter.
                ReDim int32LottoArray(5)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf6 + 1)

                For int32Slot = 1 To 5
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf6 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)
                ReDim Preserve int32LottoArray(6)
                ' The index is 1 to int32LargestOf1. It is shown by position, so stringHeadsTails
                ' must be at least that long.
                int32LottoArray(6) = randomNumberGenerator.Next(1, int32LargestOf1 + 1)

                Threading.Thread.Sleep(300)
                textboxBall2.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                ' Index 1 shows the first character of stringHeadsTails, and index 2 shows the
                ' second.
                textboxBall8.Text = stringHeadsTails.Substring(int32LottoArray(6) - 1, 1)
                textboxBall8.Refresh()
                subPlayWaveSound()

                int32NumbersOnThisLine = 7
                'use to see Super/Mega ball/ Power color
                int32LottoArray(6) += 500
                ' Slot 6 now holds the index plus 500, e.g. 2 becomes 502, so readers of
                ' int32LottoArray see the shifted value, not the displayed letter.
                int32NumbersOnThisLine = 7
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Seven different numbers
            Case int32_CCA_LottoMax, int32_CAU_OzLotto, int32_CHR_Loto739, _
                 int32_CRU_Gosloto749, int32_CNO_Lotto, int32_CSE_Lotto, _
                 int32_CFI_Lotto, int32_CDK_SaturdayLotto, int32_TX_TripleChance

                ' Seven distinct numbers from 1 to int32LargestOf7, sorted and shown in boxes 2 to
                ' 8. int32LargestOf7 must be at least 7.
                ReDim int32LottoArray(6)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf7 + 1)

                For int32Slot = 1 To 6
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf7 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)

                Threading.Thread.Sleep(300)
                textboxBall2.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(6).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()
                ' Seven values on this line.
                int32NumbersOnThisLine = 7
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Super 6: six digits, duplicates allowed
            Case int32_CDE_Super6
                ' Six independent digits, 0 to int32LargestOf6 − 1, with duplicates allowed and
                ' kept in draw order.
                ReDim int32LottoArray(5)
                int32LottoArray(0) = (randomNumberGenerator.Next(1, int32LargestOf6 + 1) - 1)
                int32LottoArray(1) = (randomNumberGenerator.Next(1, int32LargestOf6 + 1) - 1)
                int32LottoArray(2) = (randomNumberGenerator.Next(1, int32LargestOf6 + 1) - 1)
                int32LottoArray(3) = (randomNumberGenerator.Next(1, int32LargestOf6 + 1) - 1)
                int32LottoArray(4) = (randomNumberGenerator.Next(1, int32LargestOf6 + 1) - 1)
                int32LottoArray(5) = (randomNumberGenerator.Next(1, int32LargestOf6 + 1) - 1)

                Threading.Thread.Sleep(300)
                textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()
                ' Six values, shown in boxes 3 to 8.
                int32NumbersOnThisLine = 6


            '****************************************************************************************************
            '**************************************************************************************************
            ' Joker Plus
            ' Spiel 77
            Case int32_CFR_JokerPlus, int32_CDE_Spiel77
                ' Seven independent digits, 0 to int32LargestOf7 − 1, unsorted, shown in boxes 2
                ' to 8.
                ReDim int32LottoArray(6)
                int32LottoArray(0) = (randomNumberGenerator.Next(1, int32LargestOf7 + 1) - 1)
                int32LottoArray(1) = (randomNumberGenerator.Next(1, int32LargestOf7 + 1) - 1)
                int32LottoArray(2) = (randomNumberGenerator.Next(1, int32LargestOf7 + 1) - 1)
                int32LottoArray(3) = (randomNumberGenerator.Next(1, int32LargestOf7 + 1) - 1)
                int32LottoArray(4) = (randomNumberGenerator.Next(1, int32LargestOf7 + 1) - 1)
                int32LottoArray(5) = (randomNumberGenerator.Next(1, int32LargestOf7 + 1) - 1)
                int32LottoArray(6) = (randomNumberGenerator.Next(1, int32LargestOf7 + 1) - 1)

                Threading.Thread.Sleep(300)
                textboxBall2.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(6).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()
                ' Seven values on this line.
                int32NumbersOnThisLine = 7

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Second of Luck: a time of day as hours, minutes and seconds
            Case int32_CUA_SecondOfLuck

                'Hours have 0-23
                'Minutes and Seconds have 0-59
                ReDim int32LottoArray(5)
                ' Next(1, 25) − 1 gives the hour, 0 to 23, in slot 0. Slots 1, 3 and 5 stay empty
                ' until the split below fills them.
                int32LottoArray(0) = (randomNumberGenerator.Next(1, 25) - 1)
                ' Minutes, 0 to 59, in slot 2.
                int32LottoArray(2) = (randomNumberGenerator.Next(1, 61) - 1)
                ' Seconds, 0 to 59, in slot 4.
                int32LottoArray(4) = (randomNumberGenerator.Next(1, 61) - 1)

                ' Split each value in slots 0, 2 and 4 into two digits:
                ' the tens digit stays in its slot and the units digit goes to the next slot.
                For int32Slot = 0 To 4 Step 2

                    ' Keeps the whole value before its slot is overwritten with the tens digit.
                    int32TwoDigitValue = int32LottoArray(int32Slot)

                    Select Case int32TwoDigitValue
                        ' A single-digit value such as 5 becomes 0 in its slot and 5 in the next
                        ' slot.
                        Case 0 To 9
                            ' Tens digit is zero, the value becomes the units digit
                            int32LottoArray(int32Slot) = 0
                            int32LottoArray(int32Slot + 1) = int32TwoDigitValue
                        ' A two-digit value such as 37 becomes 3 in its slot and 7 in the next.
                        ' The values drawn never exceed 59, so one of these two branches always
                        ' applies.
                        Case 10 To 99
                            ' Tens digit
                            int32LottoArray(int32Slot) = int32TwoDigitValue \ 10
                            ' Units digit
                            int32LottoArray(int32Slot + 1) = int32TwoDigitValue Mod 10

                    End Select

                Next

                ' Shows the six digits as pairs for hours, minutes and seconds instead of filling
                ' each box here.
                subDisplayFirstSixLotteryNumbersInPairs()

                ' Six values: two digits each for hours, minutes and seconds.
                int32NumbersOnThisLine = 6

            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            ' Ten different numbers

            Case int32_IN_QuickDraw, int32_WA_DailyKeno, int32_CCA_Banco

                ' Ten distinct numbers from 1 to int32LargestOf10, sorted. int32LargestOf10 must
                ' be at least 10. This layout has no pause before the first ball.
                ReDim int32LottoArray(9)
                int32LottoArray(0) = randomNumberGenerator.Next(1, int32LargestOf10 + 1)

                For int32Slot = 1 To 9
                    Do
                        int32Temp = randomNumberGenerator.Next(1, int32LargestOf10 + 1)
                    Loop While int32LottoArray.Contains(int32Temp)
                    int32LottoArray(int32Slot) = int32Temp
                Next

                Array.Sort(int32LottoArray)
                ' Ten values use every box from 1 to 10 in ascending order.
                textboxBall1.Text = int32LottoArray(0).ToString.PadLeft(2)
                textboxBall1.Refresh()
                subPlayWaveSound()
                textboxBall2.Text = int32LottoArray(1).ToString.PadLeft(2)
                textboxBall2.Refresh()
                subPlayWaveSound()
                textboxBall3.Text = int32LottoArray(2).ToString.PadLeft(2)
                textboxBall3.Refresh()
                subPlayWaveSound()
                textboxBall4.Text = int32LottoArray(3).ToString.PadLeft(2)
                textboxBall4.Refresh()
                subPlayWaveSound()
                textboxBall5.Text = int32LottoArray(4).ToString.PadLeft(2)
                textboxBall5.Refresh()
                subPlayWaveSound()
                textboxBall6.Text = int32LottoArray(5).ToString.PadLeft(2)
                textboxBall6.Refresh()
                subPlayWaveSound()
                textboxBall7.Text = int32LottoArray(6).ToString.PadLeft(2)
                textboxBall7.Refresh()
                subPlayWaveSound()
                textboxBall8.Text = int32LottoArray(7).ToString.PadLeft(2)
                textboxBall8.Refresh()
                subPlayWaveSound()
                textboxBall9.Text = int32LottoArray(8).ToString.PadLeft(2)
                textboxBall9.Refresh()
                subPlayWaveSound()
                textboxBall10.Text = int32LottoArray(9).ToString.PadLeft(2)
                textboxBall10.Refresh()
                subPlayWaveSound()

                ' Ten values on this line.
                int32NumbersOnThisLine = 10


            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            '**************************************************************************************************
            'US_State Lotteries

            Case int32_US_StateLotteries

            'US Multi-State Lotteries
            Case int32_US_MultiStateLotteries

            'World Lotteries
            Case int32_World_Lotteries


        End Select

        ' Group entries such as the state, multi-state and world lists fall into empty Cases, so
        ' they leave the display cleared and generate nothing. The control updates below still run
        ' after them.
        If booLicensed Then
            ' Saving is enabled only while the page has room, i.e. while fewer lines are saved
            ' than int32MaxLinesPerPage. Otherwise buttonSave keeps its current state.
            If int32NumOfSavedLines < int32MaxLinesPerPage Then
                buttonSave.Enabled = True
            End If
            ' Printing and the print-related menu items are enabled whether or not the page is
            ' full.
            buttonPrint.Enabled = True
            Save4PrintingMenuItem.Enabled = True
            PrintMenuItem2.Enabled = True
            checkboxPrintDates.Enabled = True
            ' Sets the save button's image to index 0 in its image list.
            buttonSave.ImageIndex = 0
        End If
        ' Enables the button again after all balls have been shown, so another click starts a new
        ' run with a fresh generator.
        buttonGenNums.Enabled = True


    End Sub

#End Region

#End Region

End Class
End Namespace
