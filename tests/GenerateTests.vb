''' <summary>
''' Presses Generate for several lottery rows and checks each drawn line, read back as the ten ball
''' texts, against that game's rules. The constructor clears the registry before opening the form,
''' so each test starts on a fresh trial, and Dispose closes that form. funcGenerate always picks
''' the same special date, so a game's line repeats unless picks are seeded from the time of day.
''' funcNumbers turns a span of balls into numbers for the shared order and range check.
''' </summary>
Public Class GenerateTests
    Implements IDisposable

    Private ReadOnly formLottra As Lottra.Lottra

    Public Sub New()
        subResetRegistry()
        formLottra = funcStartLottra()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        formLottra.Close()
    End Sub

    ''' <summary>
    ''' Positions are 1-based and inclusive: first 3 and last 7 skip two texts and take five, which
    ''' are balls 3 to 7. CInt fails on a blank ball, so a span must cover only filled balls.
    ''' </summary>
    Private Shared Function funcNumbers(ByVal stringBalls() As String, ByVal int32First As Int32, ByVal int32Last As Int32) As Int32()
        Return stringBalls.Skip(int32First - 1).Take(int32Last - int32First + 1).Select(Function(stringBall) CInt(stringBall)).ToArray()
    End Function

    ''' <summary>
    ''' Comparing the distinct, sorted copy with the original checks both rules at once: {5, 3}
    ''' fails because the copy is {3, 5}, and {3, 3} fails because the copy is {3}.
    ''' </summary>
    Private Shared Sub subAssertDistinctSortedInRange(ByVal int32Numbers() As Int32, ByVal int32Largest As Int32)
        Assert.Equal(int32Numbers.Distinct().OrderBy(Function(int32Number) int32Number), int32Numbers)
        Assert.All(int32Numbers, Sub(int32Number) Assert.InRange(int32Number, 1, int32Largest))
    End Sub

    <Fact>
    Public Sub Powerball_DrawsFiveSortedAndABonusWithSound_AndTheSameDateDrawsTheSameLine()
        formLottra.checkboxSilentMode.Checked = False
        Dim stringBalls() As String = funcGenerate(formLottra, 89)
        Assert.Equal(New String() {"", ""}, {stringBalls(0), stringBalls(1)})
        Assert.Equal(New String() {"", ""}, {stringBalls(8), stringBalls(9)})
        subAssertDistinctSortedInRange(funcNumbers(stringBalls, 3, 7), 69)
        Assert.InRange(CInt(stringBalls(7)), 1, 26)
        Assert.True(formLottra.buttonSave.Enabled AndAlso formLottra.buttonPrint.Enabled AndAlso formLottra.PrintMenuItem2.Enabled)
        ' A second draw for the same date must give the identical line, so here the draw depends
        ' only on the date.
        Assert.Equal(stringBalls, funcGenerate(formLottra, 89))
    End Sub

    <Fact>
    Public Sub MultiplePicksPerDay_SeedsFromTheTimeOfDay()
        formLottra.checkboxSilentMode.Checked = True
        formLottra.checkboxMultiplePicksPerDay.Checked = True
        Dim stringFirst() As String = funcGenerate(formLottra, 89)
        ' The pause makes the time of day differ by at least a second between the two draws.
        Threading.Thread.Sleep(1000)
        Assert.NotEqual(stringFirst, funcGenerate(formLottra, 89))
        formLottra.checkboxMultiplePicksPerDay.Checked = False
    End Sub

    <Fact>
    Public Sub GamesWithTheirOwnRules_DrawByThem()
        formLottra.checkboxSilentMode.Checked = True
        ' Pick 3: three digits and their sum on ball 7
        Dim int32Pick3() As Int32 = funcNumbers(funcGenerate(formLottra, 2), 4, 7)
        Assert.All(int32Pick3.Take(3), Sub(int32Digit) Assert.InRange(int32Digit, 0, 9))
        ' Ball 7 holds the sum of the three digits, so 3, 5 and 8 would show 16.
        Assert.Equal(int32Pick3(0) + int32Pick3(1) + int32Pick3(2), int32Pick3(3))
        ' Euromillions: five of 50 and two different stars of 12, the smaller first
        Dim int32Euro() As Int32 = funcNumbers(funcGenerate(formLottra, 174), 2, 8)
        subAssertDistinctSortedInRange(int32Euro.Take(5).ToArray(), 50)
        subAssertDistinctSortedInRange(int32Euro.Skip(5).ToArray(), 12)
        ' Netherlands: six of 45 and a colour ball, its letter in its colour
        Dim stringDutch() As String = funcGenerate(formLottra, 136)
        subAssertDistinctSortedInRange(funcNumbers(stringDutch, 2, 7), 45)
        ' IndexOf gives -1 for a letter outside the six, which the range check rejects; otherwise
        ' the index picks the matching colour, so Y gives 2 and Gold.
        Dim int32Colour As Int32 = "ROYGBP".IndexOf(stringDutch(7))
        Assert.InRange(int32Colour, 0, 5)
        Assert.Equal({Color.Red, Color.Orange, Color.Gold, Color.LawnGreen, Color.DodgerBlue, Color.Violet}(int32Colour), formLottra.textboxBall8.ForeColor)
        ' Big Wednesday: six of 50 and a letter, heads or tails
        Dim stringWednesday() As String = funcGenerate(formLottra, 137)
        subAssertDistinctSortedInRange(funcNumbers(stringWednesday, 2, 7), 50)
        Assert.Contains(stringWednesday(7), {"H", "T"})
        ' Second of Luck: a time of day as six digits, hh mm ss
        Dim int32Time() As Int32 = funcNumbers(funcGenerate(formLottra, 170), 3, 8)
        ' The digits pair up into hours, minutes and seconds, so 1, 7, 0, 5, 5, 9 reads as 17, 05,
        ' 59.
        Assert.InRange(int32Time(0) * 10 + int32Time(1), 0, 23)
        Assert.InRange(int32Time(2) * 10 + int32Time(3), 0, 59)
        Assert.InRange(int32Time(4) * 10 + int32Time(5), 0, 59)
        ' Washington Daily Keno: ten of 80 on all ten balls
        subAssertDistinctSortedInRange(funcNumbers(funcGenerate(formLottra, 73), 1, 10), 80)
    End Sub

    <Fact>
    Public Sub Trial_RefusesModesOtherThanSpecialDate()
        subPickLottery(formLottra, 89)
        formLottra.comboboxMode.SelectedItem = "Lucky Num"
        subAnswerDialogs(DialogResult.OK)
        formLottra.buttonGenNums.PerformClick()
        ' Exactly one dialog must open and every ball must stay blank, so nothing is drawn in this
        ' mode during the trial.
        Assert.Contains("During the trial period", listDialogTexts.Single())
        Assert.All(funcBallTexts(formLottra), Sub(stringBall) Assert.Equal("", stringBall))
    End Sub

End Class
