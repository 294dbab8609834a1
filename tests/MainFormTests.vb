Public Class MainFormTests

    <Fact>
    Public Sub Start_ShowsTheRestingLottraDisplay()
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        Try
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
            For Each objectCase As Object() In {New Object() {"subShow2Balls", "5 6", 12}, New Object() {"subShow4Balls", "4 5 6 7", 12},
                                                New Object() {"subShow5Balls", "3 4 5 6 7", 48}, New Object() {"subShow6Balls", "3 4 5 6 7 8", 12},
                                                New Object() {"subShow7Balls", "2 3 4 5 6 7 8", 48}, New Object() {"subShow10Balls", "1 2 3 4 5 6 7 8 9 10", 12}}
                funcCallPrivate(formLottra, CStr(objectCase(0)), "49")
                Dim stringShown As String = CStr(objectCase(1))
                Assert.Equal(stringShown, funcShownBalls(formLottra))
                Assert.Equal(CInt(objectCase(2)), formLottra.panelBallsWithLabels.Left)
                For Each stringBall As String In stringShown.Split(" "c)
                    Assert.Equal("49", formLottra.panelBallsWithLabels.Controls("labelRange" & stringBall).Text)
                Next
            Next
            funcCallPrivate(formLottra, "subClearAllRangeLabels")
            Assert.Equal("", formLottra.labelRange1.Text & formLottra.labelRange5.Text & formLottra.labelRange10.Text)
        Finally
            formLottra.Close()
        End Try
    End Sub

End Class
