Imports Microsoft.Win32

''' <summary>
''' Each test clears the registry first, and Dispose closes every open form, including those a test
''' opens and leaves open.
''' </summary>
Public Class StartupTests
    Implements IDisposable

    Public Sub New()
        subResetRegistry()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each formOpen As Form In Application.OpenForms.Cast(Of Form)().ToList()
            formOpen.Close()
        Next
    End Sub

    <Fact>
    Public Sub FirstStart_BeginsTheTrialAndFillsTheLotteryList()
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        ' With no trial record, starting the form begins the trial and fills all 176 rows.
        Assert.Equal("Your FREE 10 day trial period has started.", formLottra.statusRegistration.Text)
        Assert.Equal(176, formLottra.listviewLotteryType.Items.Count)
        Assert.Equal("Powerball (Multi-state)", formLottra.listviewLotteryType.Items(89).Text)
        Assert.Equal("Spec. Date", formLottra.comboboxMode.SelectedItem)
        ' The month and day items are padded with a space, so 2024, " 7" and " 4" join to "2024 7
        ' 4", and turning the spaces into zeros gives 20240704 in yyyyMMdd form.
        Assert.Equal(Date.Today.ToString("yyyyMMdd"), (formLottra.comboboxYear.SelectedItem.ToString() & formLottra.comboboxMonth.SelectedItem.ToString() &
                                                        formLottra.comboboxDay.SelectedItem.ToString()).Replace(" ", "0"))
        ' The record written at the first start must equal the helper's record for a trial begun
        ' today.
        Assert.Equal(funcTrialStartRecord(0), Registry.GetValue(stringLottraKey, "keyTSD", ""))
    End Sub

    <Fact>
    Public Sub TrialBegunDaysAgo_ShowsTheDaysLeft()
        ' Of the ten trial days, 3 used leaves 7 and 9 used leaves 1, shown in the singular.
        For Each objectCase As Object() In {New Object() {3, "Your trial period expires in 7 days."}, New Object() {9, "Your trial period expires in 1 day."}}
            Registry.SetValue(stringLottraKey, "keyTSD", funcTrialStartRecord(CInt(objectCase(0))))
            Dim formLottra As Lottra.Lottra = funcStartLottra()
            Assert.Equal(objectCase(1), formLottra.statusRegistration.Text)
            Assert.Equal(176, formLottra.listviewLotteryType.Items.Count)
            formLottra.Close()
        Next
    End Sub

    <Fact>
    Public Sub ExpiredFutureOrCorruptTrialDate_IsRefused()
        ' A start 11 days back has run out, and a start one day in the future is refused in the
        ' same way.
        For Each int32DaysAgo As Int32 In {11, -1}
            Registry.SetValue(stringLottraKey, "keyTSD", funcTrialStartRecord(int32DaysAgo))
            ' Yes answers the expiry message, and the second dialog, the register window, gets
            ' Cancel.
            subAnswerDialogs(DialogResult.Yes, DialogResult.Cancel)
            Dim formLottra As Lottra.Lottra = funcStartLottra()
            Assert.Contains("your trial period has expired", listDialogTexts(0))
            Assert.Equal("Register Lottra", listDialogTexts(1))
            Assert.Equal("Your trial period has expired.", formLottra.statusRegistration.Text)
            ' Once the start is refused, the list is disabled and holds no rows.
            Assert.False(formLottra.listviewLotteryType.Enabled)
            Assert.Empty(formLottra.listviewLotteryType.Items)
            formLottra.Close()
        Next
        ' Dropping the first character breaks the record's layout, which is reported as corrupt
        ' rather than expired.
        Registry.SetValue(stringLottraKey, "keyTSD", funcTrialStartRecord(0).Substring(1))
        Dim formCorrupt As Lottra.Lottra = funcStartLottra()
        Assert.Equal("Trial time period corrupt.", formCorrupt.statusRegistration.Text)
        Assert.Empty(formCorrupt.listviewLotteryType.Items)
    End Sub

    <Fact>
    Public Sub RegistrationKeyThatDoesNotMatch_LeavesTheListEmpty()
        ' With these registration values the key is reported as corrupt and no rows are loaded.
        Registry.SetValue(stringLottraKey, "keyRegName", "Pat Doe")
        Registry.SetValue(stringLottraKey, "keySerial", "12345")
        Registry.SetValue(stringLottraKey, "keyRegCode", "0123456789ABCDEF")
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        Assert.Equal("Unregistered, registration key corrupt.", formLottra.statusRegistration.Text)
        Assert.Empty(formLottra.listviewLotteryType.Items)
    End Sub

    <Fact>
    Public Sub RegisterDialog_OpensFromTheHelpMenuAndWritesWhatItIsGiven()
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        subAnswerDialogs(DialogResult.Cancel)
        formLottra.RegMenuItem.PerformClick()
        Assert.Equal({"Register Lottra"}, listDialogTexts)
        ' The menu's dialog was cancelled above, so a second instance is shown without a modal
        ' loop so that it can be filled in and confirmed.
        Dim formReg As New Lottra.LottraReg()
        formReg.Show()
        formReg.textboxRegName.Text = "Pat Doe"
        formReg.textboxSerial.Text = "12345"
        formReg.textboxRegCode.Text = "0123456789ABCDEF"
        formReg.OKButton.PerformClick()
        ' OK writes each box to its own registry value and hides the window.
        Assert.Equal({"Pat Doe", "12345", "0123456789ABCDEF"}, {"keyRegName", "keySerial", "keyRegCode"}.Select(Function(stringValue) Registry.GetValue(stringLottraKey, stringValue, "")))
        Assert.False(formReg.Visible)
    End Sub

    <Fact>
    Public Sub OptionsSavedByExit_ComeBackAtTheNextStart()
        ' The exit child sets both checkboxes, turns the help balloons off and moves the form,
        ' then leaves through the exit button; the show child starts fresh and prints what it
        ' reloaded, in that order.
        funcRunChild("exit")
        Assert.Equal("True True False False {X=120,Y=140}", funcRunChild("show"))
    End Sub

    <Fact>
    Public Sub ClickingALotteryRow_ShowsItsTitleAndRanges()
        ' Each case gives a row, its title, the balls shown and their range labels: a
        ' five-and-bonus game shows balls 3 to 8, and a six-and-bonus game shows balls 2 to 8.
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        ' Five numbers and a bonus on ball 8, then six and a bonus on balls 2 to 8
        For Each objectCase As Object() In {New Object() {89, "Powerball (Multi-state)", "3 4 5 6 7 8", "69 69 69 69 69 26"},
                                            New Object() {154, "South Africa Powerball", "3 4 5 6 7 8", "45 45 45 45 45 20"},
                                            New Object() {168, "U. K. Thunderball", "3 4 5 6 7 8", "39 39 39 39 39 14"},
                                            New Object() {125, "Israel New Lotto", "2 3 4 5 6 7 8", "37 37 37 37 37 37 7"}}
            subPickLottery(formLottra, CInt(objectCase(0)))
            Assert.Equal(objectCase(1), formLottra.labelTitle.Text)
            Dim stringShown As String = funcShownBalls(formLottra)
            Assert.Equal(objectCase(2), stringShown)
            Assert.Equal(objectCase(3), String.Join(" ", stringShown.Split(" "c).Select(Function(stringBall) formLottra.panelBallsWithLabels.Controls("labelRange" & stringBall).Text)))
        Next
        ' After any row is picked, Generate is enabled and the simple instructions are hidden.
        Assert.True(formLottra.buttonGenNums.Enabled)
        Assert.False(formLottra.labelSimpleInstructions.Visible)
        ' A click that leaves no row selected keeps the last game
        formLottra.listviewLotteryType.SelectedItems.Clear()
        funcCallPrivate(formLottra, "listviewLotteryType_Click", formLottra.listviewLotteryType, EventArgs.Empty)
        Assert.Equal("Israel New Lotto", formLottra.labelTitle.Text)
        Assert.True(formLottra.buttonGenNums.Enabled)
    End Sub

End Class
