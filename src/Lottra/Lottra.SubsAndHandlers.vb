Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports System.Environment
Imports System.Management


Namespace Lottra
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form


    '-----------------------------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------------------------
    '*************************************************************************************************************************
    'Code Sub Routines
    '*************************************************************************************************************************
    '-----------------------------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------------------------

    Private Sub subClearAllLotteryNumbers()
        ' Empties all ten ball text boxes, then repaints the form at once. Without the immediate
        ' repaint, the blanks would not appear while a blocking routine runs on the UI thread.
        textboxBall1.Text = ""
        textboxBall2.Text = ""
        textboxBall3.Text = ""
        textboxBall4.Text = ""
        textboxBall5.Text = ""
        textboxBall6.Text = ""
        textboxBall7.Text = ""
        textboxBall8.Text = ""
        textboxBall9.Text = ""
        textboxBall10.Text = ""
        Refresh()
    End Sub
    ''' <summary>
    ''' Sets an absolute x of 48, 36 pixels right of the other position. Only the five-ball and
    ''' seven-ball layouts use it; every other layout uses subShiftBallsLeft.
    ''' </summary>
    Private Sub subShiftBallsRight()
        ' This sub routine shifts all ten number display to the right
        panelBallsWithLabels.Left = 48
    End Sub

    ''' <summary>
    ''' Sets an absolute x of 12, the position used by the 2, 4, 6 and 10 ball layouts. Because the
    ''' position is absolute, calling this twice has the same effect as calling it once.
    ''' </summary>
    Private Sub subShiftBallsLeft()
        ' This sub routine shifts all ten number display to the left 
        panelBallsWithLabels.Left = 12
    End Sub

    ''' <summary>
    ''' Ball numbers run from 1 to 10 and map to array index ball minus 1. The picture box and label
    ''' arrays are listed in the same order, so one index addresses a ball and its label. The loop
    ''' runs to int32TotalNumOfBalls, which must not exceed the ten array entries. Example:
    ''' subShowBalls(3, 7, "") shows balls 3 to 7 and hides balls 1, 2, 8, 9 and 10. If
    ''' int32FirstBall is greater than int32LastBall, every ball is hidden.
    ''' </summary>
    Private Sub subShowBalls(ByVal int32FirstBall As Int32, ByVal int32LastBall As Int32, ByVal stringRange As String)
        ' Shows balls int32FirstBall to int32LastBall (1 to 10) with their range labels, hides the rest
        Dim picboxBalls() As PictureBox = {picboxBall1, picboxBall2, picboxBall3, picboxBall4, picboxBall5, _
                                           picboxBall6, picboxBall7, picboxBall8, picboxBall9, picboxBall10}
        Dim labelRanges() As Label = {labelRange1, labelRange2, labelRange3, labelRange4, labelRange5, _
                                      labelRange6, labelRange7, labelRange8, labelRange9, labelRange10}
        Dim int32Ball As Int32
        For int32Ball = 1 To int32TotalNumOfBalls
            Dim booShown As Boolean = int32Ball >= int32FirstBall And int32Ball <= int32LastBall
            picboxBalls(int32Ball - 1).Visible = booShown
            labelRanges(int32Ball - 1).Visible = booShown
            ' Only the labels that are shown get the new text. A hidden label keeps its old text
            ' until a later layout shows it again.
            If booShown Then labelRanges(int32Ball - 1).Text = stringRange
        Next
    End Sub

    ''' <summary>
    ''' Each show wrapper picks a fixed slot range and a panel position, and gives the same range
    ''' text to every shown label. Two balls use slots 5 and 6.
    ''' </summary>
    Private Sub subShow2Balls(ByVal stringRange As String)
        subShowBalls(5, 6, stringRange)
        subShiftBallsLeft()
    End Sub

    ''' <summary>
    ''' Four balls use slots 4 to 7 with the left panel position.
    ''' </summary>
    Private Sub subShow4Balls(ByVal stringRange As String)
        subShowBalls(4, 7, stringRange)
        subShiftBallsLeft()
    End Sub

    ''' <summary>
    ''' Five balls use slots 3 to 7, which spans two empty slots on the left and three on the right.
    ''' This layout pairs that range with the right-shifted panel.
    ''' </summary>
    Private Sub subShow5Balls(ByVal stringRange As String)
        subShowBalls(3, 7, stringRange)
        subShiftBallsRight()
    End Sub

    ''' <summary>
    ''' Six balls use slots 3 to 8. These are the text boxes that subDisplayLottra and the pairs
    ''' display write to.
    ''' </summary>
    Private Sub subShow6Balls(ByVal stringRange As String)
        subShowBalls(3, 8, stringRange)
        subShiftBallsLeft()
    End Sub

    ''' <summary>
    ''' Seven balls use slots 2 to 8 with the right-shifted panel, the other odd-sized layout.
    ''' </summary>
    Private Sub subShow7Balls(ByVal stringRange As String)
        subShowBalls(2, 8, stringRange)
        subShiftBallsRight()
    End Sub

    ''' <summary>
    ''' All ten slots are shown with the left panel position.
    ''' </summary>
    Private Sub subShow10Balls(ByVal stringRange As String)
        subShowBalls(1, 10, stringRange)
        subShiftBallsLeft()
    End Sub

    ''' <summary>
    ''' Only the label text is blanked; visibility is left as the last layout set it.
    ''' </summary>
    Private Sub subClearAllRangeLabels()
        labelRange1.Text = ""
        labelRange2.Text = ""
        labelRange3.Text = ""
        labelRange4.Text = ""
        labelRange5.Text = ""
        labelRange6.Text = ""
        labelRange7.Text = ""
        labelRange8.Text = ""
        labelRange9.Text = ""
        labelRange10.Text = ""
    End Sub

    ''' <summary>
    ''' Writes to text boxes 3 to 8, the same slots that subShow6Balls makes visible. The LimeGreen
    ''' fore colour stays on those boxes until other code changes it. Lottra_Shown calls this
    ''' routine.
    ''' </summary>
    Private Sub subDisplayLottra()
        ' The resting display: six balls spelling L O T T R A, with no ranges
        subShow6Balls("")
        textboxBall3.Text = "L"
        textboxBall4.Text = "O"
        textboxBall5.Text = "T"
        textboxBall6.Text = "T"
        textboxBall7.Text = "R"
        textboxBall8.Text = "A"
        textboxBall3.ForeColor = Color.LimeGreen
        textboxBall4.ForeColor = Color.LimeGreen
        textboxBall5.ForeColor = Color.LimeGreen
        textboxBall6.ForeColor = Color.LimeGreen
        textboxBall7.ForeColor = Color.LimeGreen
        textboxBall8.ForeColor = Color.LimeGreen
    End Sub
    ''' <summary>
    ''' Reads elements 0 to 5 of int32LottoArray, so the array must already hold at least six
    ''' numbers. Everything blocks the UI thread: the sleeps, plus subPlayWaveSound after each box.
    ''' In silent mode the total pause is 300 + 450 + 450 + 6 × 300 = 3000 ms.
    ''' </summary>
    Private Sub subDisplayFirstSixLotteryNumbersInPairs()
        'Displays the first six randomly generated numbers to textboxBalls 3 through 8.
        'The numbers are in three pairs.  The first two numbers, then a delay and the second two numbers, a delay and the third two numbers.
        'int32LottoArray holds the generated numbers.
        System.Threading.Thread.Sleep(300)
        ' PadLeft(2) right-aligns one-digit numbers, so 7 shows as " 7" and 42 stays "42".
        textboxBall3.Text = int32LottoArray(0).ToString.PadLeft(2)
        ' The box is repainted right away, because the thread stays busy and the form would not
        ' paint until the routine returns.
        textboxBall3.Refresh()
        subPlayWaveSound()
        textboxBall4.Text = int32LottoArray(1).ToString.PadLeft(2)
        textboxBall4.Refresh()
        subPlayWaveSound()
        ' This pause separates the first pair from the second. The same delay later separates the
        ' second pair from the third.
        System.Threading.Thread.Sleep(450)
        textboxBall5.Text = int32LottoArray(2).ToString.PadLeft(2)
        textboxBall5.Refresh()
        subPlayWaveSound()
        textboxBall6.Text = int32LottoArray(3).ToString.PadLeft(2)
        textboxBall6.Refresh()
        subPlayWaveSound()
        System.Threading.Thread.Sleep(450)
        textboxBall7.Text = int32LottoArray(4).ToString.PadLeft(2)
        textboxBall7.Refresh()
        subPlayWaveSound()
        textboxBall8.Text = int32LottoArray(5).ToString.PadLeft(2)
        ' Before the last box is painted, the six-ball layout is applied again. Then every range
        ' label is blanked, and labels 4, 6 and 8 get fixed texts, one under the second ball of
        ' each pair. Order matters: subShow6Balls("") writes empty text to labels 3 to 8, so the
        ' fixed texts must come after it.
        subShow6Balls("")
        subClearAllRangeLabels()
        labelRange3.Text = ""
        labelRange4.Text = "24"
        labelRange5.Text = ""
        labelRange6.Text = "60"
        labelRange7.Text = ""
        labelRange8.Text = "60"
        textboxBall8.Refresh()
        subPlayWaveSound()
    End Sub


    ''' <summary>
    ''' The selector steps 0 to 11 and wraps from 12 back to 0. Both stringLottralogyNameArray and
    ''' the button's image list therefore need at least twelve entries. Example: at 11, a click
    ''' gives 12, which resets to 0.
    ''' </summary>
    Private Sub buttonLottralogy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonLottralogy.Click
        ' This sub cycles through the signs in the lottralogy when the button is clicked
        int32LottralogySignSelector = int32LottralogySignSelector + 1
        If int32LottralogySignSelector > 11 Then
            int32LottralogySignSelector = 0
        End If
        ' The button text and image index are set from the same selector, so the name and picture
        ' stay in step.
        buttonLottralogy.Text = stringLottralogyNameArray(int32LottralogySignSelector)
        buttonLottralogy.ImageIndex = int32LottralogySignSelector
    End Sub

    ''' <summary>
    ''' Each click advances the sign and the year by one together. The sign index matches (year −
    ''' 1900) Mod 12. Example: year 2000 gives index 100 Mod 12 = 4; a click gives index 5 and year
    ''' 2001, and 101 Mod 12 = 5.
    ''' </summary>
    Private Sub buttonCZodiac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonCZodiac.Click
        ' This sub cycles through the signs in the Chi Zodiac when the button is clicked
        int32CZodiacSignSelector = int32CZodiacSignSelector + 1

        If int32CZodiacSignSelector > 11 Then
            int32CZodiacSignSelector = 0
        End If

        ' Once the selected year reaches the current calendar year, both year and sign start over
        ' at 1900 and index 0. In that case the button is not updated here.
        If CInt(comboboxYear.SelectedItem) >= DateTime.Now.Year() Then
            comboboxYear.SelectedItem = "1900"
            int32CZodiacSignSelector = 0
        Else
            comboboxYear.Text = CStr(CInt(comboboxYear.SelectedItem) + 1)
            buttonCZodiac.Text = stringconstCZodiacNamePrefix & stringCZodiacNameArray(int32CZodiacSignSelector)
            buttonCZodiac.ImageIndex = int32CZodiacSignSelector
        End If
    End Sub

    ''' <summary>
    ''' Each Case sets the visibility of every mode control, so nothing from the previous mode stays
    ''' on screen. A mode string that matches no Case changes nothing. The callers must set
    ''' stringCurrentMode before calling, since this routine only reads it.
    ''' </summary>
    Private Sub subChangeMode()
        ' This sub changes all of the controls in the window based on the currently selected mode. 

        Select Case stringCurrentMode
            ' Special date mode shows the month, day and year boxes with the two slash labels
            ' between them. The mode and year boxes share the LightCyan colour.
            Case stringconstSpecialDate
                '********************************************************************************
                labelMonth.Visible = True
                labelDay.Visible = True
                labelBirthOrYear.Text = "Year"
                labelBirthOrYear.Visible = True
                labelInvisibleOrYear.Visible = False
                labelSlash1.Visible = True
                labelSlash2.Visible = True
                labelLuckyNum.Visible = False
                comboboxMonth.Visible = True
                comboboxDay.Visible = True
                comboboxYear.Visible = True
                textboxLuckyNum.Visible = False
                buttonLottralogy.Visible = False
                buttonCZodiac.Visible = False
                comboboxMode.BackColor = Color.LightCyan
                comboboxYear.BackColor = Color.LightCyan
                '********************************************************************************
            Case stringconstLottralogy
                '********************************************************************************
                labelMonth.Visible = False
                ' Lottralogy mode hides every date and number input, leaving only the sign button.
                labelDay.Visible = False
                labelBirthOrYear.Visible = False
                labelInvisibleOrYear.Visible = False
                labelSlash1.Visible = False
                labelSlash2.Visible = False
                labelLuckyNum.Visible = False
                comboboxMonth.Visible = False
                comboboxDay.Visible = False
                comboboxYear.Visible = False
                textboxLuckyNum.Visible = False
                buttonLottralogy.Visible = True
                buttonCZodiac.Visible = False
                ' The button is rebuilt from the stored selector, so the sign last cycled to comes
                ' back when the user returns to this mode.
                buttonLottralogy.Text = stringLottralogyNameArray(int32LottralogySignSelector)
                buttonLottralogy.ImageIndex = int32LottralogySignSelector
                labelBirthOrYear.Text = "Year"
                comboboxMode.BackColor = Color.LightYellow
                '********************************************************************************
            Case stringconstCZodiac
                '********************************************************************************
                int32CZodiacSignSelector = (CInt(comboboxYear.SelectedItem) - 1900) Mod 12
                ' Zodiac mode shows only the year box, under the label "Birth," next to the sign
                ' button. The sign was derived from the year just above: for example, 1984 gives
                ' 84 Mod 12 = 0.
                labelMonth.Visible = False
                labelDay.Visible = False
                labelBirthOrYear.Text = "Birth"
                labelBirthOrYear.Visible = True
                labelInvisibleOrYear.Visible = True
                labelSlash1.Visible = False
                labelSlash2.Visible = False
                labelLuckyNum.Visible = False
                comboboxMonth.Visible = False
                comboboxDay.Visible = False
                comboboxYear.Visible = True
                textboxLuckyNum.Visible = False
                buttonLottralogy.Visible = False
                ' The display name is the fixed prefix joined to the sign name for the computed
                ' index.
                buttonCZodiac.Text = stringconstCZodiacNamePrefix & stringCZodiacNameArray(int32CZodiacSignSelector)
                buttonCZodiac.ImageIndex = int32CZodiacSignSelector
                buttonCZodiac.Visible = True
                comboboxMode.BackColor = Color.MistyRose
                comboboxYear.BackColor = Color.MistyRose
                '********************************************************************************
            Case stringconstLuckyNum
                '********************************************************************************
                labelMonth.Visible = False
                ' Lucky number mode shows only the lucky-number label and text box.
                labelDay.Visible = False
                labelBirthOrYear.Visible = False
                labelInvisibleOrYear.Visible = False
                labelSlash1.Visible = False
                labelSlash2.Visible = False
                labelLuckyNum.Visible = True
                comboboxMonth.Visible = False
                comboboxDay.Visible = False
                comboboxYear.Visible = False
                textboxLuckyNum.Visible = True
                buttonLottralogy.Visible = False
                buttonCZodiac.Visible = False
                ' This custom light green (red 225, green 255, blue 225) colours only the mode
                ' box; the year box is hidden in this mode.
                comboboxMode.BackColor = Color.FromArgb(225, 255, 225)
                '********************************************************************************
        End Select
    End Sub

    ''' <summary>
    ''' After rebuilding the controls, focus moves to the main input of the new mode.
    ''' </summary>
    Private Sub comboboxMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboboxMode.SelectedIndexChanged
        ' Picking the mode that is already current returns early, so the controls are not rebuilt
        ' and focus does not jump.
        If stringCurrentMode = CStr(comboboxMode.SelectedItem) Then Exit Sub
        ' The mode must be stored before subChangeMode runs, because that routine selects its Case
        ' from stringCurrentMode.
        stringCurrentMode = CStr(comboboxMode.SelectedItem)
        subChangeMode()
        If stringCurrentMode = stringconstLottralogy Then buttonLottralogy.Focus()
        If stringCurrentMode = stringconstSpecialDate Then comboboxMonth.Focus()
        If stringCurrentMode = stringconstCZodiac Then comboboxYear.Focus()
        If stringCurrentMode = stringconstLuckyNum Then textboxLuckyNum.Focus()
    End Sub

    '-----------------------------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------------------------
    '*************************************************************************************************************************
    'Code Event Handlers
    '*************************************************************************************************************************
    '-----------------------------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------------------------


    Private Sub listviewLotteryType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles listviewLotteryType.KeyPress
        ' Any key pressed in the list runs the same handling as a mouse click. The key event args
        ' are passed on as the EventArgs.
        listviewLotteryType_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Only zodiac mode reacts to a year change; in other modes this handler does nothing. Example:
    ''' 2024 gives (2024 − 1900) Mod 12 = 124 Mod 12 = 4. Focus then moves to the generate button.
    ''' </summary>
    Private Sub comboboxYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboboxYear.SelectedIndexChanged
        If stringCurrentMode = stringconstCZodiac Then
            int32CZodiacSignSelector = (CInt(comboboxYear.SelectedItem) - 1900) Mod 12
            buttonCZodiac.Text = stringconstCZodiacNamePrefix & stringCZodiacNameArray(int32CZodiacSignSelector)
            buttonCZodiac.ImageIndex = int32CZodiacSignSelector
            buttonGenNums.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only digits and backspace (Chr(8)) get through. Every other key is marked handled, so it
    ''' never reaches the box. Pasting does not go through KeyPress, which is why the text is
    ''' checked again when it changes.
    ''' </summary>
    Private Sub textboxLuckyNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textboxLuckyNum.KeyPress
        Dim stringAllowableKeyPresses As String = "0123456789" & Chr(8)
        ' IndexOf returns −1 when the typed character is not in the allowed set.
        If stringAllowableKeyPresses.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Example: "123" stores 123. "99999999999" cannot fit an Int32, so the text goes back to the
    ''' stored number. That reset raises TextChanged again, this time with valid text.
    ''' </summary>
    Private Sub textboxLuckyNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textboxLuckyNum.TextChanged
        ' This sub sets the number stored in textboxLuckyNum to int32LuckyNum
        Dim int32Typed As Int32
        If textboxLuckyNum.Text.Length > 0 Then
            ' Pasted text that is no number, or more digits than an Int32 holds, is refused as the
            ' key filter refuses a letter: the box goes back to the last number.
            If Int32.TryParse(textboxLuckyNum.Text, int32Typed) Then int32LuckyNum = int32Typed Else textboxLuckyNum.Text = int32LuckyNum.ToString
        Else
            ' An empty box counts as lucky number 0.
            int32LuckyNum = 0
        End If
    End Sub



    ''' <summary>
    ''' Both branches block the calling thread. Silent mode sleeps 300 ms, so callers such as the
    ''' pairs display still pause between numbers without sound. Otherwise WaitToComplete holds the
    ''' thread until the embedded sound finishes.
    ''' </summary>
    Private Sub subPlayWaveSound()
        If booleanSilentMode Then
            System.Threading.Thread.Sleep(300)
        Else
            My.Computer.Audio.Play(My.Resources.PopSound300, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' booleanSilentMode mirrors the check box, so subPlayWaveSound reads the current state on
    ''' every call.
    ''' </summary>
    Private Sub checkboxSilentMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkboxSilentMode.CheckedChanged
        If checkboxSilentMode.Checked Then
            booleanSilentMode = True
        Else
            booleanSilentMode = False
        End If
    End Sub

#Region "Multiple Numbers Each Day To Select From"

    ''' <summary>
    ''' The flag follows the check box state each time it changes.
    ''' </summary>
    Private Sub checkboxMultipleNums_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkboxMultiplePicksPerDay.CheckedChanged
        ' This procedure sets the boolean value to true or false based on the state the checkbox
        If checkboxMultiplePicksPerDay.Checked Then
            booleanMultipleNumbersPerDay = True
        Else
            booleanMultipleNumbersPerDay = False
        End If
    End Sub

#End Region

#Region "Check For Updates"
    ' ----------------------------------------------------------------
    Private Sub subCheckForNewVersion(ByRef currentVersion As String, ByRef newVersionDownloadLink As String, ByRef versionInfoLink As String, ByRef versionInfoDownloadDestinationFile As String, ByRef NewVersionDownloadDestination As String)

        ' Flow: delete leftover files, download the version info file, and read its first line. If
        ' that line is non-empty and differs from the current version, offer to download the
        ' installer, start it and end the application. Any difference counts as an update, not
        ' only a higher number. None of the ByRef parameters is assigned here.
        Dim result As DialogResult

        'Try to delete the version info file -- if it exists.
        Try
            ' A failed delete, such as when the file does not exist, is ignored.
            My.Computer.FileSystem.DeleteFile(versionInfoDownloadDestinationFile)
        Catch ex As Exception

        End Try

        Try
            ' The installer path is built by plain concatenation, so NewVersionDownloadDestination
            ' must end with a path separator.
            My.Computer.FileSystem.DeleteFile(NewVersionDownloadDestination & "lottrasetup.exe")
        Catch ex As Exception

        End Try

        Try
            Cursor = Cursors.WaitCursor
        Catch ex As Exception

        End Try

        'Try to download the version Info file from the actual website to the destination folder
        Try
            ' The arguments are: empty user name and password, no progress UI, a 10000 ms timeout,
            ' and overwrite allowed. On failure the user is told, the cursor is reset and the
            ' routine returns.
            My.Computer.Network.DownloadFile(versionInfoLink, versionInfoDownloadDestinationFile, "", "", False, 10000, True)
        Catch ex As Exception
            MessageBox.Show("Make sure that you have internet access." & Environment.NewLine & Environment.NewLine & "Error:  " & ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Cursor = Cursors.Default
            Exit Sub
        End Try

        ' Only the first line is read, and the file is deleted before the comparison. An empty
        ' file makes ReadLine return Nothing, which Visual Basic treats as equal to "". So an
        ' empty file reports that the latest version is in use.
        Using inStream As New StreamReader(versionInfoDownloadDestinationFile)
            'Read line (version number) in text file.
            Dim versionNumberFromWeb = inStream.ReadLine
            inStream.Close()
            My.Computer.FileSystem.DeleteFile(versionInfoDownloadDestinationFile)
            ' Example: current "1.2" against web "1.3" prompts, and web "1.1" prompts too, because
            ' only inequality is tested.
            If versionNumberFromWeb <> currentVersion And versionNumberFromWeb <> "" Then
                result = MessageBox.Show("New version available." & Environment.NewLine & Environment.NewLine & "The version that you are using:  " & currentVersion & Environment.NewLine _
                                         & "The latest available version is:  " & versionNumberFromWeb & Environment.NewLine & Environment.NewLine _
                                         & "Do you wish to download and install the latest version?" & Environment.NewLine, "Check for Updates", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                ' The prompt's default button is No, so pressing Enter declines.
                If result = Windows.Forms.DialogResult.Yes Then
                    Try
                        ' The installer is saved over any earlier copy and started. End then stops
                        ' this application at once, without returning to the caller.
                        My.Computer.Network.DownloadFile(newVersionDownloadLink, NewVersionDownloadDestination & "lottrasetup.exe", "", "", False, 10000, True)
                        Process.Start(NewVersionDownloadDestination & "lottrasetup.exe")
                        End
                    Catch ex As Exception
                        ' A failed installer download returns here while the cursor is still the
                        ' wait cursor. The caller resets it.
                        MessageBox.Show("Can't reach web site.  Please try again later." & Environment.NewLine & Environment.NewLine _
                                        & "Error:  " & ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End Try
                End If
            Else
                ' Reached when the web version equals the current one or is empty.
                MessageBox.Show("You are using the latest version.", "Check for Updates", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Using

        '  Show a cursor
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Both folders are the system temp path, which ends in a separator. The info file becomes
    ''' LVI.txt there and the installer lottrasetup.exe. The form is repainted before the blocking
    ''' download. The cursor is reset after the call, which covers the callee's early returns.
    ''' </summary>
    Private Sub subCheckForUpdates(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesMenuItem.Click
        'Convert the temp path to a string on a single line to help troubleshoot problems on 64 bit systems
        Dim stringLottraVIFileFolder As String = Path.GetTempPath().ToString
        Dim stringLottraVIDestinationFolder As String = Path.GetTempPath().ToString

        Refresh()

        '  Show a wait cursor while downloading the latest version info from web.
        Cursor = Cursors.WaitCursor

        subCheckForNewVersion(stringLottraCurrentVersion, stringLottraSetupURL, stringLottraVersionInfoURL, stringLottraVIDestinationFolder & "LVI.txt", stringLottraVIFileFolder)

        Cursor = Cursors.Default

    End Sub
#End Region


    ''' <summary>
    ''' Queries WMI for every Win32_Processor instance and keeps the ProcessorId of the first one.
    ''' Each object is disposed as the loop goes. With no instances, the result is an empty string.
    ''' </summary>
    Public Function getCPU_ID() As String
        ' This function grabs the CPU info and returns it to the procedure that called.
        Dim CPUinfo As String = String.Empty
        Using searcher As New ManagementClass("Win32_Processor"), queryCollection As ManagementObjectCollection = searcher.GetInstances
            For Each mobject As ManagementObject In queryCollection
                ' Later processors on a multi-processor machine are still disposed, but their IDs
                ' are not read.
                If CPUinfo = String.Empty Then
                    CPUinfo = mobject.Properties("ProcessorId").Value.ToString
                End If
                mobject.Dispose()
            Next
        End Using
        Return CPUinfo
    End Function

    ''' <summary>
    ''' The 500 ms sleep blocks the UI thread after the form first appears. Only then do the title
    ''' text and the LOTTRA ball display show.
    ''' </summary>
    Private Sub Lottra_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' This sub routine gets called when the Form is shown and after its visibility has been set to true
        System.Threading.Thread.Sleep(500)
        labelTitle.ForeColor = Color.LimeGreen
        labelTitle.Text = "The BIG Lotteries Number Picker"
        subDisplayLottra()
    End Sub


#Region "Help Menu Code  (paused for now)"

    ''' <summary>
    ''' Each help menu item opens its form modally through the form's default instance, blocking
    ''' this window until that form closes.
    ''' </summary>
    Private Sub ViewChangeLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewChangeLogToolStripMenuItem.Click
        ChangeLogRichTextBox.ShowDialog()
    End Sub

    Private Sub HelpMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuItem1.Click
        HelpRichTextBox.ShowDialog()
    End Sub

    Private Sub AboutBoxMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutBoxMenuItem.Click
        LottraAbout.ShowDialog()
    End Sub

    Private Sub RegMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegMenuItem.Click
        LottraReg.ShowDialog()
    End Sub

    ''' <summary>
    ''' The menu check mark and ToolTip1.Active are flipped together. When Active is False, every
    ''' tooltip owned by ToolTip1 stops appearing.
    ''' </summary>
    Private Sub TurnOffHelpBalloonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpBalloonToolStripMenuItem.Click

        If HelpBalloonToolStripMenuItem.Checked Then
            HelpBalloonToolStripMenuItem.Checked = False
            ToolTip1.Active = False
        Else
            HelpBalloonToolStripMenuItem.Checked = True
            ToolTip1.Active = True
        End If
    End Sub

#End Region


End Class
End Namespace
