Option Explicit On
Option Strict On
Namespace WindowsApplication1
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

    Private Sub bttnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPrint.Click
        If int32NumOfSavedLines = 0 Then
            MessageBox.Show("There are no saved numbers to print.", "No Saved Numbers", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim dr1 As System.Windows.Forms.DialogResult
        Dim dr2 As System.Windows.Forms.DialogResult
        Dim z1 As Integer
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
            For y1 = z1 To CInt(arrayPrint(x1, 0)) 'put coordinates to upper bound using y
                stringWholePage += arrayPrint(x1, y1) & "  "
            Next
            stringWholePage += Environment.NewLine
            stringWholePage += Environment.NewLine
        Next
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
        dr2 = MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If dr2 = Windows.Forms.DialogResult.Yes Then
            bttnPrint.ImageIndex = -1
            bttnPrint.Text = "Print"
            bttnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            int32NumOfSavedLines = 0
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawString(stringWholePage, New Font("Microsoft Sans Serif", 12, FontStyle.Regular), Brushes.Black, 100, 100)
    End Sub

    Private Sub bttnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnSave.Click
        Dim stringMessage As String
        Dim stringTitle As String
        Dim int1 As Integer
        Dim y1 As Integer
        Dim x1 As Integer
        y1 = 1
        x1 = int32NumOfSavedLines
        Dim stringDay As String
        Dim stringMonth As String
        stringDay = "0" & Date.Today.Day.ToString
        stringDay = stringDay.Substring(stringDay.Length - 2)
        stringMonth = "0" & Date.Today.Month
        stringMonth = stringMonth.Substring(stringMonth.Length - 2)
        arrayPrint(x1, y1) = stringMonth & "/" & stringDay & "/" & Date.Today.Year
        y1 = y1 + 1
        arrayPrint(x1, y1) = stringCol2SavedAtGenTime
        y1 = y1 + 1
        For int1 = y1 To y1 + int32NumbersOnThisLine - 1 'put coordinates to upper bound using y
            Select Case int32LottoArray(int1 - y1)
                Case 201, 202, 203, 204
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 200
                    arrayPrint(x1, int1) = "JQKA".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case 301, 302, 303, 304
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 300
                    arrayPrint(x1, int1) = "DCHS".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case 401, 402, 403, 404, 405, 406
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 400
                    arrayPrint(x1, int1) = "ROYGBP".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case 501, 502
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 500
                    arrayPrint(x1, int1) = "HT".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case Else
                    arrayPrint(x1, int1) = int32LottoArray(int1 - y1).ToString
            End Select
        Next
        arrayPrint(x1, int1) = stringLotteryDisplayedName
        arrayPrint(x1, 0) = int1.ToString
        x1 = x1 + 1
        int32NumOfSavedLines = x1
        If int32NumOfSavedLines >= 20 Then
            stringMessage = "You have " & int32NumOfSavedLines.ToString & " saved numbers ready to print.  You must print them now in order to save more."
            stringTitle = "Saved number(s) area full"
            MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        bttnPrint.Text = "Print   " & int32NumOfSavedLines.ToString.PadLeft(2)
        bttnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        bttnPrint.ImageIndex = 0
        bttnSave.Enabled = False
    End Sub

    Private Sub Lottra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Const TrialPeriodMaximum As Integer = 10
        ClientSize = New System.Drawing.Size(740, 415)
        WindowState = FormWindowState.Normal
        Me.Refresh()
        checkboxSilentMode.Checked = My.Settings.SilentMode 'load settings
        checkboxMultiplePicksPerDay.Checked = My.Settings.MultipleNums
        stringMachineName = "computer named:  "
        Try
            stringMachineName = stringMachineName & My.Computer.Name
        Catch ex As Exception
            stringMachineName = stringMachineName & "!NAME OMITTED!"
        End Try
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
        comboboxMode.Items.Add(stringconstCZodiac)
        comboboxMode.Items.Add(stringconstLottralogy)
        comboboxMode.Items.Add(stringconstLuckyNum)
        comboboxMode.Items.Add(stringconstSpecialDate)
        comboboxMode.SelectedIndex = 3
        Try
            stringKeyName = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyRegName", ""))
            stringKeySerial = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keySerial", ""))
            stringKeyRegCode = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyRegCode", ""))
            stringKeyTSDSerialCode = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyTSD", ""))
        Catch z As Exception
            MessageBox.Show("Error accessing registry" & Environment.NewLine & z.Message)
        End Try
        If Not String.IsNullOrEmpty(stringKeyRegCode) AndAlso stringKeyRegCode.Length = 16 Then
            stringInFunc = "Lottra" & stringKeyName & stringKeySerial
            stringMD5Hex = funcGetMd5Hash(stringInFunc).ToUpper
            For intloop1 = stringMD5Hex.Length - 1 To 0 Step -1
                stringGetFromRegistry += stringMD5Hex.Substring(intloop1, 1)
            Next
            stringMD5HexR = stringGetFromRegistry.Substring(16, 16) + stringGetFromRegistry.Substring(0, 16)
            For intloop1 = 0 To stringMD5HexR.Length - 1 Step +2
                intLetter1 = "0123456789ABCDEF".IndexOf(stringMD5HexR.Substring(intloop1, 1))
                intLetter2 = "0123456789ABCDEF".IndexOf(stringMD5HexR.Substring(intloop1 + 1, 1))
                intCharacterTotal = intLetter1 + intLetter2
                stringCalculatedRegCode = stringCalculatedRegCode & "0123456789ABCDEF$HJKLMNPRT?VWXYZ".Substring(intCharacterTotal, 1)
            Next
            stringKeySerialCode = stringCalculatedRegCode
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
            If stringKeyTSDSerialCode.Length = 37 Then
                stringTrialStartDateInteger = CInt(stringKeyTSDSerialCode.Substring(16, 5))
                stringTrialStartASCII = stringKeyTSDSerialCode.Substring(21, 16) & stringKeyTSDSerialCode.Substring(0, 16)
                For intloop1 = stringTrialStartASCII.Length - 1 To 0 Step -1
                    stringTSDMD5HexR += stringTrialStartASCII.Substring(intloop1, 1)
                Next
                stringTSDMD5Hex = funcGetMd5Hash(stringTrialStartDateInteger.ToString).ToUpper
                If stringTSDMD5HexR = stringTSDMD5Hex Then
                    DifferenceSinceJanuary1AD1AsDate = New System.DateTime(621355968000000000)
                    Dim stringTrialDaysLeft As String
                    Dim stringTrialExpirationMessage As String
                    stringTrialExpirationMessage = ""
                    DifferenceBetweenTrialStartAndNowAsDays = Date.Today.Subtract(DifferenceSinceJanuary1AD1AsDate)
                    stringTrialStartMD5Decimal = DifferenceBetweenTrialStartAndNowAsDays.TotalDays.ToString
                    stringTrialDaysElapsed = (CInt(stringTrialStartMD5Decimal) - stringTrialStartDateInteger).ToString
                    stringTrialDaysLeft = (TrialPeriodMaximum - CInt(stringTrialDaysElapsed)).ToString
                    If CInt(stringTrialDaysLeft) <= TrialPeriodMaximum And CInt(stringTrialDaysLeft) >= 0 Then
                        subLoadLotteryTypeArray()
                        booLicensed = True
                        booTrial = True
                        StatusStrip1.BackColor = System.Drawing.Color.Red
                        stringTrialExpirationMessage = "Your trial period expires in " & stringTrialDaysLeft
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
                        If drResult = Windows.Forms.DialogResult.No Then
                            End
                        Else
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
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyTSD", stringTrialStartMD5HexS)
            Catch z As Exception
                MessageBox.Show("Error writing registry" & Environment.NewLine & z.Message)
            End Try
            subLoadLotteryTypeArray()
            booLicensed = True
            booTrial = True
            StatusStrip1.BackColor = System.Drawing.Color.Red
            statusRegistration.Text = "Your FREE " & TrialPeriodMaximum.ToString & " day trial period has started."
        End If
    End Sub
End Class
End Namespace
