Option Explicit On
Option Strict On
Namespace Lottra
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. It sets the window, restores the saved settings, builds the
    ''' print header and fills the pick lists. It then reads the licence values from the registry
    ''' and ends in one of three states: registered, in trial, or unlicensed. The game list is
    ''' filled only in the registered and running-trial paths.
    ''' </summary>
    Private Sub Lottra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        subShowSplash()
        ClientSize = New System.Drawing.Size(740, 415)
        WindowState = FormWindowState.Normal
        Me.Refresh()
        ' The check boxes, location and tooltip state come from My.Settings, so they show whatever
        ' was last saved there; ToolTip1.Active follows the same setting as the menu check mark.
        checkboxSilentMode.Checked = My.Settings.SilentMode 'load settings
        checkboxMultiplePicksPerDay.Checked = My.Settings.MultipleNums
        Location = My.Settings.MainFormLocation
        HelpBalloonToolStripMenuItem.Checked = My.Settings.ToolTips
        ToolTip1.Active = My.Settings.ToolTips
        stringMachineName = "computer named:  "
        ' If the computer name can't be read, a fixed placeholder goes in its place, so the header
        ' below is always built.
        Try
            stringMachineName = stringMachineName & My.Computer.Name
        Catch ex As Exception
            stringMachineName = stringMachineName & "!NAME OMITTED!"
        End Try
        ' The header is built once here and then copied to the start of stringWholePage on every
        ' print, so all pages share it.
        stringPrintHeader = "********************** L O T T R A ™  on " & stringMachineName & Environment.NewLine & "********************** by " & My.Application.Info.CompanyName & ", " & My.Application.Info.Copyright & Environment.NewLine & "********************** http://www.belrorel.com" & Environment.NewLine & "********************** Good Luck!" & Environment.NewLine & Environment.NewLine
        Dim stringGetFromRegistry As String
        Dim stringKeyName As String
        Dim stringKeySerial As String
        Dim stringKeyRegCode As String
        Dim stringKeySerialCode As String
        Dim stringKeyTSDSerialCode As String
        Dim stringCalculatedRegCode As String
        Dim stringInFunc As String
        Dim stringMD5Hex As String
        Dim stringMD5HexR As String
        Dim stringMD5Decimal As String
        Dim stringTrialStartASCII As String
        Dim stringTrialStartMD5Decimal As String
        Dim stringTSDMD5Hex As String
        Dim stringTSDMD5HexR As String
        Dim stringTrialDaysElapsed As String
        Dim stringTrialStartDateInteger As Integer
        Dim DifferenceSinceJanuary1AD1AsDate As Date
        Dim DifferenceBetweenTrialStartAndNowAsDays As TimeSpan
        Dim intloop1 As Integer
        Dim intLetter1 As Integer
        Dim intLetter2 As Integer
        Dim intCharacterTotal As Integer
        stringKeyName = ""
        stringGetFromRegistry = ""
        stringKeySerial = ""
        stringCalculatedRegCode = ""
        stringMD5Hex = ""
        stringMD5HexR = ""
        stringInFunc = ""
        stringMD5Decimal = ""
        stringTSDMD5HexR = ""
        stringTrialStartASCII = ""
        stringTrialStartMD5Decimal = ""
        stringTrialDaysElapsed = ""
        intCharacterTotal = 0
        intLetter1 = 0
        intLetter2 = 0
        stringTrialStartDateInteger = 0
        stringKeySerialCode = ""
        stringKeyRegCode = ""
        stringKeyTSDSerialCode = ""
        ' The four mode names are added in this order, so each mode's list position matches this
        ' order.
        comboboxMode.Items.Add(stringconstCZodiac)
        comboboxMode.Items.Add(stringconstLottralogy)
        comboboxMode.Items.Add(stringconstLuckyNum)
        comboboxMode.Items.Add(stringconstSpecialDate)
        ' This selects by position, not by text, so the constant must match where
        ' stringconstSpecialDate was added above.
        comboboxMode.SelectedIndex = int32constSpecialDateMode
        For intloop1 = 1 To 12
            comboboxMonth.Items.Add(intloop1.ToString.PadLeft(2))
        Next
        For intloop1 = 1 To 31
            comboboxDay.Items.Add(intloop1.ToString.PadLeft(2))
        Next
        ' The years run from 1900 to the current year, so the list gets one more entry each new
        ' year.
        For intloop1 = 1900 To Date.Today.Year
            comboboxYear.Items.Add(intloop1.ToString)
        Next
        comboboxMonth.SelectedItem = Date.Today.Month.ToString.PadLeft(2)
        comboboxDay.SelectedItem = Date.Today.Day.ToString.PadLeft(2)
        comboboxYear.SelectedItem = Date.Today.Year.ToString
        ' Index 0 is 1900, a year of the Rat: see (year - 1900) Mod 12
        Array.Copy(New String() {"Rat", "Ox", "Tiger", "Rabbit", "Dragon", "Snake", "Horse", "Goat", "Monkey", "Rooster", "Dog", "Pig"}, stringCZodiacNameArray, 12)
        ' Element 0 is Aries and the signs follow in calendar order from there.
        Array.Copy(New String() {"Aries", "Taurus", "Gemini", "Cancer", "Leo", "Virgo", "Libra", "Scorpio", "Sagittarius", "Capricorn", "Aquarius", "Pisces"}, stringLottralogyNameArray, 12)
        ' A registry failure is only reported, and the values keep their empty defaults. Loading
        ' then goes on into the trial-start branch.
        Try
            stringKeyName = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyRegName", ""))
            stringKeySerial = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keySerial", ""))
            stringKeyRegCode = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyRegCode", ""))
            stringKeyTSDSerialCode = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyTSD", ""))
        Catch z As Exception
            MessageBox.Show("Error accessing registry" & Environment.NewLine & z.Message)
        End Try
        ' A stored code of the wrong length is not judged here. Control falls through to the
        ' trial-key test instead.
        If Not String.IsNullOrEmpty(stringKeyRegCode) AndAlso stringKeyRegCode.Length = int32RegistrationKeyLength Then
            ' The expected code is derived again from the product name, the registered name and
            ' the serial, so changing any one of them gives a different code.
            stringInFunc = stringALRORIOProductName & stringKeyName & stringKeySerial
            stringMD5Hex = funcGetMd5Hash(stringInFunc).ToUpper
            ' This reverses the uppercased hex digest character by character. For example, "AB12…"
            ' ends as "…21BA".
            For intloop1 = stringMD5Hex.Length - 1 To 0 Step -1
                stringGetFromRegistry += stringMD5Hex.Substring(intloop1, 1)
            Next
            ' This swaps the two 16-character halves of the reversed digest. The 32 hex characters
            ' are then read two at a time.
            stringMD5HexR = stringGetFromRegistry.Substring(16, 16) + stringGetFromRegistry.Substring(0, 16)
            ' Step 2 walks pairs of characters, so 32 hex characters give 16 code characters.
            For intloop1 = 0 To stringMD5HexR.Length - 1 Step +2
                intLetter1 = stringBaseHex.IndexOf(stringMD5HexR.Substring(intloop1, 1))
                intLetter2 = stringBaseHex.IndexOf(stringMD5HexR.Substring(intloop1 + 1, 1))
                ' The code character comes from the sum of the two characters' positions in
                ' stringBaseHex. For example, positions 3 and 10 pick character 13 of
                ' stringBase32GB. Different pairs with the same sum give the same character.
                intCharacterTotal = intLetter1 + intLetter2
                stringCalculatedRegCode = stringCalculatedRegCode & stringBase32GB.Substring(intCharacterTotal, 1)
            Next
            stringKeySerialCode = stringCalculatedRegCode
            ' The comparison is exact and case-sensitive. Only a match unlocks the game list and
            ' disables the registration menu.
            If stringKeyRegCode = stringKeySerialCode Then
                booLicensed = True
                StatusStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
                statusRegistration.Text = "Registered to " & stringKeyName
                RegMenuItem.Enabled = False
                subLoadLotteryTypeArray()
            Else
                booLicensed = False
                StatusStrip1.BackColor = System.Drawing.Color.Red
                statusRegistration.Text = "Unregistered, registration key corrupt."
                RegMenuItem.Enabled = True
            End If
        ElseIf Not String.IsNullOrEmpty(stringKeyTSDSerialCode) Then
            If stringKeyTSDSerialCode.Length = int32TrialKeyLength Then
                ' The day number always sits at offset 16, so this works only while that count has
                ' exactly five digits.
                stringTrialStartDateInteger = CInt(stringKeyTSDSerialCode.Substring(16, 5))
                stringTrialStartASCII = stringKeyTSDSerialCode.Substring(21, 16) & stringKeyTSDSerialCode.Substring(0, 16)
                For intloop1 = stringTrialStartASCII.Length - 1 To 0 Step -1
                    stringTSDMD5HexR += stringTrialStartASCII.Substring(intloop1, 1)
                Next
                ' The hash is taken again over the parsed day number's text. A key whose day
                ' digits or hash characters were changed won't match.
                stringTSDMD5Hex = funcGetMd5Hash(stringTrialStartDateInteger.ToString).ToUpper
                If stringTSDMD5HexR = stringTSDMD5Hex Then
                    DifferenceSinceJanuary1AD1AsDate = New System.DateTime(621355968000000000)
                    Dim stringTrialDaysLeft As String
                    Dim stringTrialExpirationMessage As String
                    stringTrialExpirationMessage = ""
                    DifferenceBetweenTrialStartAndNowAsDays = Date.Today.Subtract(DifferenceSinceJanuary1AD1AsDate)
                    stringTrialStartMD5Decimal = DifferenceBetweenTrialStartAndNowAsDays.TotalDays.ToString
                    ' Days elapsed is today's count minus the stored start count. For example, a
                    ' start of 19000 and today's 19010 give 10 days elapsed.
                    stringTrialDaysElapsed = (CInt(stringTrialStartMD5Decimal) - stringTrialStartDateInteger).ToString
                    stringTrialDaysLeft = (int32TrialPeriodInDays - CInt(stringTrialDaysElapsed)).ToString
                    ' Since days left is the period minus days elapsed, this accepts only 0 to the
                    ' full period of elapsed days. A start date in the future, which gives a
                    ' negative elapsed count, also lands in the expired branch.
                    If CInt(stringTrialDaysLeft) <= int32TrialPeriodInDays And CInt(stringTrialDaysLeft) >= 0 Then
                        subLoadLotteryTypeArray()
                        booLicensed = True
                        booTrial = True
                        StatusStrip1.BackColor = System.Drawing.Color.Red
                        stringTrialExpirationMessage = "Your trial period expires in " & stringTrialDaysLeft
                        ' This chooses "day" or "days" by comparing the text with "1".
                        If stringTrialDaysLeft = "1" Then
                            stringTrialExpirationMessage = stringTrialExpirationMessage & " day."
                        Else
                            stringTrialExpirationMessage = stringTrialExpirationMessage & " days."
                        End If
                        statusRegistration.Text = stringTrialExpirationMessage
                    Else
                        statusRegistration.Text = "Trial period has expired."
                        stringTrialExpirationMessage = "We are sorry, but your trial period has expired.  We hope that you" & Environment.NewLine
                        stringTrialExpirationMessage = stringTrialExpirationMessage & "enjoyed the program enough to register.  It's easy to register" & Environment.NewLine
                        stringTrialExpirationMessage = stringTrialExpirationMessage & "at www.belrorel.com.  Your registration key will be emailed to" & Environment.NewLine
                        stringTrialExpirationMessage = stringTrialExpirationMessage & "you as quickly as possible.  Thank you for trying our software." & Environment.NewLine & Environment.NewLine
                        stringTrialExpirationMessage = stringTrialExpirationMessage & "Would you like to enter your registration key now?"
                        listviewLotteryType.Enabled = False
                        Dim drResult As DialogResult
                        drResult = MessageBox.Show(stringTrialExpirationMessage, "Trial Period Expired", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        ' End stops the whole application at once, without closing the remaining
                        ' forms in order.
                        If drResult = Windows.Forms.DialogResult.No Then
                            End
                        Else
                            ' The registration dialog runs modally. Whatever it does, this load
                            ' still ends unlicensed, so a new key takes effect only on the next
                            ' load.
                            LottraReg.ShowDialog()
                            booLicensed = False
                            StatusStrip1.BackColor = System.Drawing.Color.Red
                            statusRegistration.Text = "Your trial period has expired."
                        End If
                    End If
                End If
            Else
                booLicensed = False
                listviewLotteryType.Enabled = False
                StatusStrip1.BackColor = System.Drawing.Color.Red
                statusRegistration.Text = "Trial time period corrupt."
            End If
        Else
            ' This is the first run, with no trial key: today's day count becomes the trial start.
            DifferenceSinceJanuary1AD1AsDate = New System.DateTime(621355968000000000)
            DifferenceBetweenTrialStartAndNowAsDays = Date.Today.Subtract(DifferenceSinceJanuary1AD1AsDate)
            stringTrialStartMD5Decimal = DifferenceBetweenTrialStartAndNowAsDays.TotalDays.ToString
            stringTrialStartMD5Hex = funcGetMd5Hash(stringTrialStartMD5Decimal).ToUpper
            For intloop1 = stringTrialStartMD5Hex.Length - 1 To 0 Step -1
                stringTrialStartMD5HexR += stringTrialStartMD5Hex.Substring(intloop1, 1)
            Next
            stringTrialStartMD5HexS = stringTrialStartMD5HexR.Substring(16, 16) + stringTrialStartMD5Decimal + stringTrialStartMD5HexR.Substring(0, 16)
            Try
                stringKeySerial = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keySerial", ""))
                ' If this write fails, the trial still starts for this session, but the next load
                ' finds no key and starts a fresh trial.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyTSD", stringTrialStartMD5HexS)
            Catch z As Exception
                MessageBox.Show("Error writing registry" & Environment.NewLine & z.Message)
            End Try
            subLoadLotteryTypeArray()
            booLicensed = True
            booTrial = True
            StatusStrip1.BackColor = System.Drawing.Color.Red
            statusRegistration.Text = "Your FREE " & int32TrialPeriodInDays.ToString & " day trial period has started."
        End If
    End Sub

    ''' <summary>
    ''' Saved lines are joined into one page string, optionally printed, and then optionally
    ''' cleared. Clearing only resets the count, and the row data stays in arrayPrint until later
    ''' saves overwrite it.
    ''' </summary>
    Private Sub buttonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonPrint.Click, PrintMenuItem2.Click
        If int32NumOfSavedLines = 0 Then
            MessageBox.Show("There are no saved numbers to print.", "No Saved Numbers", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim dr1 As System.Windows.Forms.DialogResult
        Dim dr2 As System.Windows.Forms.DialogResult
        Dim z1 As Integer
        ' Column 1 holds the date and column 2 holds the stored generation text. Starting at 3
        ' skips both of them.
        If checkboxPrintDates.Checked = True Then
            z1 = 1
        Else
            z1 = 3
        End If
        stringWholePage = stringPrintHeader
        Dim y1 As Integer
        Dim x1 As Integer = 0
        y1 = 0
        For x1 = 0 To int32NumOfSavedLines - 1
            ' Column 0 of each row holds, as text, the last used column index, which is the
            ' lottery name column. For example, a five-number row with dates prints columns 1
            ' through 8.
            For y1 = z1 To CInt(arrayPrint(x1, 0)) 'put coordinates to upper bound using y
                stringWholePage += arrayPrint(x1, y1) & "  "
            Next
            stringWholePage += Environment.NewLine
            stringWholePage += Environment.NewLine
        Next
        ' The page text is built before the dialog is shown, so cancelling the print dialog still
        ' leaves stringWholePage filled.
        PrintDialog1.Document = PrintDocument1
        dr1 = PrintDialog1.ShowDialog()
        If dr1 = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
        Me.Focus()
        Dim stringMessage As String
        Dim stringTitle As String
        stringMessage = "OK to clear saved number(s)?" & Environment.NewLine & Environment.NewLine & "Click 'Yes' button to clear numbers that were just printed." & Environment.NewLine & "Click 'No' button to keep saved numbers for re-printing."
        stringTitle = "Clear saved number(s)?"
        ' The second button is the default, so pressing Enter keeps the saved lines.
        dr2 = MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If dr2 = Windows.Forms.DialogResult.Yes Then
            buttonPrint.ImageIndex = -1
            buttonPrint.Text = "Print"
            buttonPrint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' Only the count is reset. The next save writes from row 0 again.
            int32NumOfSavedLines = 0
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The whole text is drawn once at (100, 100). HasMorePages is never set, so the job is a
        ' single page and any text beyond its bottom edge is cut off.
        e.Graphics.DrawString(stringWholePage, New Font("Microsoft Sans Serif", 12, FontStyle.Regular), Brushes.Black, 100, 100)
    End Sub

    ''' <summary>
    ''' Each save appends one row to arrayPrint at index int32NumOfSavedLines. The row holds the
    ''' date, the stored text, the converted numbers and the game name, and column 0 records where
    ''' the row ends.
    ''' </summary>
    Private Sub buttonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSave.Click, Save4PrintingMenuItem.Click
        Dim stringMessage As String
        Dim stringTitle As String
        Dim int1 As Integer
        Dim y1 As Integer
        Dim x1 As Integer
        y1 = 1
        x1 = int32NumOfSavedLines
        Dim stringDay As String
        Dim stringMonth As String
        ' Putting "0" in front and keeping the last two characters gives two digits: 7 becomes
        ' "07", and 12 becomes "012", then "12".
        stringDay = "0" & Date.Today.Day.ToString
        stringDay = stringDay.Substring(stringDay.Length - 2)
        stringMonth = "0" & Date.Today.Month
        stringMonth = stringMonth.Substring(stringMonth.Length - 2)
        arrayPrint(x1, y1) = stringMonth & "/" & stringDay & "/" & Date.Today.Year
        y1 = y1 + 1
        arrayPrint(x1, y1) = stringCol2SavedAtGenTime
        y1 = y1 + 1
        ' The numbers go in from column 3. int1 - y1 is the matching zero-based index into
        ' int32LottoArray.
        For int1 = y1 To y1 + int32NumbersOnThisLine - 1 'put coordinates to upper bound using y
            ' Codes from 201 up stand for symbol picks. The hundreds digit chooses the symbol
            ' string, and the remainder, starting at 1, chooses its character. For example, 302
            ' becomes the second character of stringDCHS.
            Select Case int32LottoArray(int1 - y1)
                Case 201, 202, 203, 204
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 200
                    arrayPrint(x1, int1) = stringJQKA.Substring(int32LottoArray(int1 - y1) - 1, 1)
                Case 301, 302, 303, 304
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 300
                    arrayPrint(x1, int1) = stringDCHS.Substring(int32LottoArray(int1 - y1) - 1, 1)
                Case 401, 402, 403, 404, 405, 406
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 400
                    arrayPrint(x1, int1) = stringROYGBP.Substring(int32LottoArray(int1 - y1) - 1, 1)
                Case 501, 502
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 500
                    arrayPrint(x1, int1) = stringHeadsTails.Substring(int32LottoArray(int1 - y1) - 1, 1)
                Case Else
                    arrayPrint(x1, int1) = int32LottoArray(int1 - y1).ToString
            End Select
        Next
        ' After the loop, int1 is one past the last number column, so the game name goes right
        ' after the numbers.
        arrayPrint(x1, int1) = stringLotteryDisplayedName
        ' This end index is what buttonPrint_Click uses as the upper bound for the row.
        arrayPrint(x1, 0) = int1.ToString
        x1 = x1 + 1
        int32NumOfSavedLines = x1
        ' The warning appears once the count reaches the per-page limit. Nothing in this method
        ' blocks a further save.
        If int32NumOfSavedLines >= int32MaxLinesPerPage Then
            stringMessage = "You have " & int32NumOfSavedLines.ToString & " saved numbers ready to print.  You must print them now in order to save more."
            stringTitle = "Saved number(s) area full"
            MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        ' PadLeft(2) keeps the count two characters wide, so the right-aligned text lines up for
        ' counts 1 to 99.
        buttonPrint.Text = "Print   " & int32NumOfSavedLines.ToString.PadLeft(2)
        buttonPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        buttonPrint.ImageIndex = 0
        ' Disabling the button keeps the same generated line from being saved twice. Some other
        ' code must enable it again.
        buttonSave.Enabled = False
    End Sub

    Private Sub buttonTest_Click(ByVal sender As Object, ByVal e As EventArgs) Handles buttonTest.Click
        ' This shows the machine name and its character count in the two test boxes.
        textboxTest2.Text = Environment.MachineName
        textboxTest.Text = Environment.MachineName.Length.ToString
    End Sub

    ''' <summary>
    ''' This runs only from the registered and running-trial paths of Lottra_Load. In the other
    ''' paths the list stays empty.
    ''' </summary>
    Private Sub subLoadLotteryTypeArray()
        ' One row per game, in the order of the game index fields (0 to 175), so that a row's Index
        ' is its game's index.
        Dim stringLotteryNames() As String = {"Pick 2, 3, 4, 5", "Pick 2", " Pick 3 (with SUM)", "Pick 4", _
            "Pick 5", "U.S. State Lotteries", "AR Natural State Jackpot", "Arizona Fantasy 5", _
            "Arizona The Pick", "Arizona Weekly Winnings", "California Fantasy 5", _
            "California SuperLOTTO Plus", "Colorado cash 5", "Colorado Lotto", "Connecticut Cash 5", _
            "Connecticut Lotto", "Delaware Cash 5", "Delaware MULTI-WIN LOTTO", "Florida Fantasy 5", _
            "Florida Lotto", "Florida Lucky Money", "Georgia Fantasy 5", "Georgia Jumbo Bucks Lotto", _
            "Iowa $100,000 Cash Game", "Idaho Weekly Grand", "Illinois Lotto", "Illinois Lucky Day Lotto", _
            "Indiana Cash 5", "Indiana Hoosier Lotto", "Indiana Mix & Match", "Indiana Quick Draw", _
            "Super Kansas CA$H", "Kentucky CashBall", "Louisiana Easy 5", "Louisiana Lotto", _
            "Massachusetts Mass Cash", "Massachusetts Megabuck$", "Maryland Bonus Match 5", _
            "Maryland Multi-Match", "Michigan LOTTO47", "Michigan Fantasy 5", "Minnesota Gopher 5", _
            "Minnesota Northstar Cash", "Missouri Lotto", "Missouri Show Me CA$H", "Montana Cash", _
            "Montana Big Sky Bonus", "Carolina Cash 5", "Nebraska Pick 5", "New Jersey Cash 5", _
            "New Jersey Pick 6 Lotto", "New Mexico Roadrunner Cash", "New York Lotto", "New York Take 5", _
            "Ohio Classic Lotto", "Ohio Rolling Cash 5", "Oklahoma Cash 5", "Oregon Megabucks", _
            "Pennsylvania Cash 5", "Pennsylvania Match 6", "Pennsylvania QUINTO", _
            "Pennsylvania Treasure Hunt", "Puerto Rico Loto Plus", "Rhode Island Wild Money", _
            "South Carolina Palmetto Cash 5", "Dakota Cash", "Tennessee CA$H", "Texas Cash Five", _
            "Lotto Texas", "Texas Two Step", "Texas Triple Chance", "Virginia Cash 5", "Virginia Money Ball", _
            "Washington Daily Keno", "Washington Hit 5", "Washington Lotto", "Wisconsin Badger 5", _
            "Wisconsin Megabucks", "Wisconsin SuperCash", "West Virginia Cash 25", "Wyoming Cowboy Draw", _
            "U.S. Multi-State Lotteries", "Cash4Life (Multi-state)", "Decades of Dollars (Multi-state)", _
            "Hot Lotto (Multi-state)", "Lucky for Life (Multi-state)", "Mega Millions (Multi-state)", _
            "Megabucks (Multi-state)", "Millionaires' Club (Multi-state)", "Powerball (Multi-state)", _
            "Weekly Grand Extra (Multi-state)", "Win For Life (Multi-state)", "World Lotteries", _
            "Australia 6/45", "Australia Oz Lotto", "Australia Powerball", "Brazil Mega Sena", _
            "Brazil Quina", "Ontario Canada Lottario", "Canada Lotto 649", "Canada LOTTO MAX", _
            "Canada Quebec 49", "Canada Quebec Banco", "Caribbean Super Lotto", "China Mark Six", _
            "China Welfare Lottery", "Croatia Loto 6/45", "Croatia LOTO7-39", "Denmark Saturday Lotto", _
            "Denmark Wednesday Lotto", "Finland Lotto", "France Loto/SuperLoto", "France Joker+", _
            "Germany LOTTO 6/49", "Germany Spiel77", "Germany Super 6", "Ghana National Lottery 5/90", _
            "Greece Joker Lotto", "Greece Lotto 6/49", "Hungary HatosLotto", "Hungary Lotto 5/90", _
            "Iceland Lotto", "India SuperLotto", "Ireland Irish Lotto", "Ireland Daily Million", _
            "Israel New Lotto", "Italy SuperEnalotto w/ SuperStar", "Japan Loto 6", "Kenya Lotto", _
            "Latvia LatLoto", "Malaysia Grand TOTO", "Malaysia Power TOTO", "Malaysia Supreme TOTO", _
            "Mauritius Loto 6/40", "Mexico Chispazo", "Mexico Melate", "Netherlands Lotto", _
            "New Zealand Big Wednesday", "New Zealand Powerball", "Norway Lotto", _
            "Philippines GrandLotto 6/55", "Philippines Lotto 6/42", "Philippines MegaLotto 6/45", _
            "Philippines PowerLotto", "Philippines SuperLotto 6/49", "Poland Lotto", "Poland Mini Lotto", _
            "Romania Lotto 5/40", "Romania Lotto 6/49", "Russia Gosloto 5/36", "Russia Gosloto 6/45", _
            "Russia Gosloto 7/49", "Singapore TOTO 6/49", "South Africa Lotto 6/49", _
            "South Africa Powerball", "Spanish and Daily 6/49", "Spain Sunday 5/54 + 1", "Sweden Lotto", _
            "Swiss Lotto", "Taiwan Lottery 5/39", "Taiwan Lottery 6/49", "Trinidad/Tobago Cash Pot", _
            "Trinidad/Tobago Lotto Plus", "Turkey Sayisal Loto", "Turkey Super Loto", "U. K. Health Lottery", _
            "U. K. Lotto Hotpicks", "U. K. Lotto", "U. K. Thunderball", "Ukraine Loto Maxima", _
            "Ukraine Second of Luck", "Ukraine Super Loto", "Zambia Lotto", "Europe Euro Jackpot", _
            "Europe Euromillions", "Scandinavia Viking Lotto"}
        ' BeginUpdate holds off redrawing until EndUpdate, so adding all the names paints once
        ' rather than once per item.
        listviewLotteryType.BeginUpdate()
        For Each stringName As String In stringLotteryNames
            listviewLotteryType.Items.Add(stringName)
        Next
        listviewLotteryType.EndUpdate()
    End Sub
End Class
End Namespace
