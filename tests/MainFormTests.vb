''' <summary>
''' Opens its own form in each test and closes it in a Finally block, so a failed assertion still
''' closes the window. The tests check the resting display, the private ball-showing methods called
''' through reflection, and how each choice in the mode box swaps the controls beside it.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub Start_ShowsTheRestingLottraDisplay()
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        Try
            ' At rest, balls 3 to 8 show and spell LOTTRA, with blank range labels.
            Assert.Equal("3 4 5 6 7 8", funcShownBalls(formLottra))
            Assert.Equal("LOTTRA", formLottra.textboxBall3.Text & formLottra.textboxBall4.Text & formLottra.textboxBall5.Text &
                         formLottra.textboxBall6.Text & formLottra.textboxBall7.Text & formLottra.textboxBall8.Text)
            Assert.Equal("", formLottra.labelRange3.Text & formLottra.labelRange8.Text)
        Finally
            formLottra.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ShowNBalls_ShowsTheDrawnBallsWithRangesAndCentresTheRow()
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        Try
            ' Each case names a method, the balls it must show and the panel's left edge: the odd
            ' counts, five and seven, give 48, and the even counts give 12, which centres the
            ' shown row.
            For Each objectCase As Object() In {New Object() {"subShow2Balls", "5 6", 12}, New Object() {"subShow4Balls", "4 5 6 7", 12},
                                                New Object() {"subShow5Balls", "3 4 5 6 7", 48}, New Object() {"subShow6Balls", "3 4 5 6 7 8", 12},
                                                New Object() {"subShow7Balls", "2 3 4 5 6 7 8", 48}, New Object() {"subShow10Balls", "1 2 3 4 5 6 7 8 9 10", 12}}
                ' The argument is the range text, and each shown ball's range label must take it,
                ' here 49.
                funcCallPrivate(formLottra, CStr(objectCase(0)), "49")
                Dim stringShown As String = CStr(objectCase(1))
                Assert.Equal(stringShown, funcShownBalls(formLottra))
                Assert.Equal(CInt(objectCase(2)), formLottra.panelBallsWithLabels.Left)
                For Each stringBall As String In stringShown.Split(" "c)
                    Assert.Equal("49", formLottra.panelBallsWithLabels.Controls("labelRange" & stringBall).Text)
                Next
            Next
            ' Clearing must blank labels at both ends and in the middle, including ball 5, which
            ' every case above has set.
            funcCallPrivate(formLottra, "subClearAllRangeLabels")
            Assert.Equal("", formLottra.labelRange1.Text & formLottra.labelRange5.Text & formLottra.labelRange10.Text)
        Finally
            formLottra.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ModeBox_ShowsEachModesControls_AndTheSignsFollowYearAndButton()
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        Try
            formLottra.comboboxMode.SelectedItem = "Lottralogy"
            Assert.True(formLottra.buttonLottralogy.Visible)
            Assert.False(formLottra.comboboxYear.Visible OrElse formLottra.buttonCZodiac.Visible OrElse formLottra.textboxLuckyNum.Visible)
            Assert.Equal("Aries", formLottra.buttonLottralogy.Text)
            formLottra.buttonLottralogy.PerformClick()
            ' Each press steps to the next sign, so Aries becomes Taurus.
            Assert.Equal("Taurus", formLottra.buttonLottralogy.Text)

            formLottra.comboboxMode.SelectedItem = "Chi Zodiac"
            Assert.True(formLottra.buttonCZodiac.Visible AndAlso formLottra.comboboxYear.Visible AndAlso formLottra.labelInvisibleOrYear.Visible)
            Assert.False(formLottra.comboboxMonth.Visible OrElse formLottra.buttonLottralogy.Visible)
            Assert.Equal("Birth", formLottra.labelBirthOrYear.Text)
            For Each controlBeside As Control In {formLottra.comboboxYear, formLottra.labelBirthOrYear, formLottra.labelInvisibleOrYear}
                ' The sign button must not overlap the year box or either label beside it.
                Assert.False(formLottra.buttonCZodiac.Bounds.IntersectsWith(controlBeside.Bounds), controlBeside.Name & " is under the button")
            Next
            formLottra.comboboxYear.SelectedItem = "1990"
            ' Picking a year changes the sign that the button names, and 1990 gives Horse.
            Assert.EndsWith("Horse", formLottra.buttonCZodiac.Text)

            formLottra.comboboxMode.SelectedItem = "Lucky Num"
            Assert.True(formLottra.textboxLuckyNum.Visible)
            Assert.False(formLottra.comboboxYear.Visible OrElse formLottra.buttonCZodiac.Visible)
            For Each charKey As Char In "a7"
                Dim argsKey As New KeyPressEventArgs(charKey)
                funcCallPrivate(formLottra, "textboxLuckyNum_KeyPress", formLottra.textboxLuckyNum, argsKey)
                ' The key handler rejects a letter by setting Handled and lets a digit through.
                Assert.Equal(charKey = "a"c, argsKey.Handled)
            Next
            ' Pasted letters, or more digits than fit, go back to the last number
            For Each stringPasted As String In {"12", "12abc", "9999999999"}
                ' The first value, 12, sets the number; 9999999999 is above Int32's 2147483647,
                ' and int32LuckyNum must stay 12 through all three values.
                formLottra.textboxLuckyNum.Text = stringPasted
                Assert.Equal("12", formLottra.textboxLuckyNum.Text)
                Assert.Equal(12, formLottra.int32LuckyNum)
            Next

            formLottra.comboboxMode.SelectedItem = "Spec. Date"
            Assert.True(formLottra.comboboxMonth.Visible AndAlso formLottra.comboboxDay.Visible AndAlso formLottra.comboboxYear.Visible)
            Assert.False(formLottra.buttonCZodiac.Visible OrElse formLottra.textboxLuckyNum.Visible)
            ' In this mode the same label reads Year instead of Birth.
            Assert.Equal("Year", formLottra.labelBirthOrYear.Text)
        Finally
            formLottra.Close()
        End Try
    End Sub

End Class
