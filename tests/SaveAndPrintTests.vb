Imports System.Drawing.Printing

''' <summary>
''' Each test starts from a cleared registry with a new form in silent mode, and Dispose closes that
''' form.
''' </summary>
Public Class SaveAndPrintTests
    Implements IDisposable

    Private ReadOnly formLottra As Lottra.Lottra

    Public Sub New()
        subResetRegistry()
        formLottra = funcStartLottra()
        formLottra.checkboxSilentMode.Checked = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        formLottra.Close()
    End Sub

    <Fact>
    Public Sub Save_StoresTheLineWithItsLetterCodes_AndPrintShowsTheCount()
        Dim stringBalls() As String = funcGenerate(formLottra, 136)
        formLottra.buttonSave.PerformClick()
        ' Row 0 of arrayPrint holds the first saved line as eleven fields: three leading fields,
        ' seven ball texts, then the game name.
        Dim stringSaved() As String = Enumerable.Range(0, 11).Select(Function(int32Field) formLottra.arrayPrint(0, int32Field)).ToArray()
        ' Field 1 is today's date and field 2 is the chosen special date, both month first.
        Assert.Equal(New String() {"10", Date.Today.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture), "07/04/2024  -"}, stringSaved.Take(3))
        ' Balls 2 to 8 are stored with their leading zeros removed, so 07 is saved as 7.
        Assert.Equal(stringBalls.Skip(1).Take(7).Select(Function(stringBall) stringBall.TrimStart("0"c)), stringSaved.Skip(3).Take(7))
        Assert.Equal("Netherlands Lotto", stringSaved(10))
        Assert.Equal("Print    1", formLottra.buttonPrint.Text)
        ' Save is disabled once the line is stored.
        Assert.False(formLottra.buttonSave.Enabled)
    End Sub

    <Fact>
    Public Sub Save_IsRefusedPastTheLimit()
        funcGenerate(formLottra, 1)
        ' With 19 lines already counted, the next Save shows the limit message, which reports 20,
        ' and Save stays disabled even after a new draw.
        formLottra.int32NumOfSavedLines = 19
        subAnswerDialogs(DialogResult.OK)
        formLottra.buttonSave.PerformClick()
        Assert.Equal({"You have 20 saved numbers ready to print.  You must print them now in order to save more."}, listDialogTexts)
        funcGenerate(formLottra, 1)
        Assert.False(formLottra.buttonSave.Enabled)
    End Sub

    <Fact>
    Public Sub Print_WithNothingSaved_SaysSo()
        funcGenerate(formLottra, 1)
        subAnswerDialogs(DialogResult.OK)
        formLottra.buttonPrint.PerformClick()
        Assert.Equal({"There are no saved numbers to print."}, listDialogTexts)
    End Sub

    <Fact>
    Public Sub Print_BuildsThePageWithOrWithoutDates_AndClearsWhenAsked()
        ' Row 1 fills balls 5 and 6, which lose their leading zeros as numbers, so 03 and 17 give
        ' "3  17  Pick 2  ".
        Dim stringLine As String = String.Join("  ", funcGenerate(formLottra, 1).Skip(4).Take(2).Select(Function(stringBall) CInt(stringBall).ToString())) & "  Pick 2  "
        formLottra.buttonSave.PerformClick()
        ' The same date draws the same line, so both saved lines match and the expected page
        ' repeats one line twice.
        funcGenerate(formLottra, 1)
        formLottra.buttonSave.PerformClick()
        Dim stringDates As String = Date.Today.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "  07/04/2024  -  "
        Dim stringTwoLines As String = stringDates & stringLine & Environment.NewLine & Environment.NewLine
        formLottra.checkboxPrintDates.Checked = True
        ' The first dialog gets Cancel, and No declines the clearing, so the count stays at two.
        subAnswerDialogs(DialogResult.Cancel, DialogResult.No)
        formLottra.PrintMenuItem2.PerformClick()
        Assert.Equal(Lottra.LottraModule.stringPrintHeader & stringTwoLines & stringTwoLines, formLottra.stringWholePage)
        Assert.StartsWith("OK to clear saved number(s)?", listDialogTexts(1))
        Assert.Equal("Print    2", formLottra.buttonPrint.Text)
        formLottra.checkboxPrintDates.Checked = False
        ' This time Yes clears the saved lines, so the count drops to zero and the button loses
        ' its number.
        subAnswerDialogs(DialogResult.Cancel, DialogResult.Yes)
        formLottra.buttonPrint.PerformClick()
        Dim stringNoDates As String = stringLine & Environment.NewLine & Environment.NewLine
        Assert.Equal(Lottra.LottraModule.stringPrintHeader & stringNoDates & stringNoDates, formLottra.stringWholePage)
        Assert.Equal("Print", formLottra.buttonPrint.Text)
        Assert.Equal(0, formLottra.int32NumOfSavedLines)
    End Sub

    <Fact>
    Public Sub PrintPage_DrawsThePageText()
        formLottra.stringWholePage = "L O T T R A"
        Using bitmapPage As New Bitmap(400, 200), graphicsPage As Graphics = Graphics.FromImage(bitmapPage)
            graphicsPage.Clear(Color.White)
            ' The handler is called directly with a graphics that draws onto a 400 by 200 bitmap,
            ' so no printer is involved.
            funcCallPrivate(formLottra, "PrintDocument1_PrintPage", formLottra.PrintDocument1,
                            New PrintPageEventArgs(graphicsPage, New Rectangle(0, 0, 400, 200), New Rectangle(0, 0, 400, 200), Nothing))
            Dim int32Dark As Int32 = (From int32X In Enumerable.Range(0, 400) From int32Y In Enumerable.Range(0, 200)
                                      Where bitmapPage.GetPixel(int32X, int32Y).GetBrightness() < 0.5).Count()
            ' The drawn text needs at least 20 dark pixels and may darken no more than half of the
            ' 80,000.
            Assert.InRange(int32Dark, 20, 400 * 100)
            ' The point at 50, 50 must stay the white background.
            Assert.Equal(Color.White.ToArgb(), bitmapPage.GetPixel(50, 50).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub FileExit_WithUnprintedLines_AsksFirst()
        funcGenerate(formLottra, 1)
        formLottra.buttonSave.PerformClick()
        ' Answering No to the warning about the unprinted line keeps the form open.
        subAnswerDialogs(DialogResult.No)
        formLottra.FileMenuItemExit.PerformClick()
        Assert.StartsWith("You have 1 saved number that has not been printed.", listDialogTexts.Single())
        Assert.True(formLottra.Visible)
    End Sub

End Class
