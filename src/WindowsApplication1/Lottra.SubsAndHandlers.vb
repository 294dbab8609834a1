Imports System.Threading
Imports System.IO
Imports System.IO.IsolatedStorage
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Management

Namespace WindowsApplication1
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

#Region "Constants Declarations"
    ' Constants
#End Region


#Region "Variables Declarations"

    ' Variables

#End Region

    ''' <summary>
    ''' Shows the input controls for the mode held in stringCurrentMode, hides the rest, and tints
    ''' the mode combo and the active input with a colour for that mode. A mode string that matches
    ''' no case leaves every control as it was. In Lottralogy mode the button's text and image both
    ''' come from int32LottralogySignSelector, so the name array and the button's image list must
    ''' stay in the same order.
    ''' </summary>
    Private Sub subChangeMode()
        Select Case stringCurrentMode
            Case stringconstSpecialDate
                labelMonth.Visible = True
                labelDay.Visible = True
                labelYear.Visible = True
                labelSlash1.Visible = True
                labelSlash2.Visible = True
                labelLuckyNum.Visible = False
                comboboxMonth.Visible = True
                comboboxDay.Visible = True
                comboboxYear.Visible = True
                textboxLuckyNum.Visible = False
                buttonLottralogy.Visible = False
                buttonCZodiac.Visible = False
                comboboxMode.BackColor = Color.Azure
                comboboxYear.BackColor = Color.Azure
            Case stringconstLottralogy
                labelMonth.Visible = False
                labelDay.Visible = False
                labelYear.Visible = False
                labelSlash1.Visible = False
                labelSlash2.Visible = False
                labelLuckyNum.Visible = False
                comboboxMonth.Visible = False
                comboboxDay.Visible = False
                comboboxYear.Visible = False
                textboxLuckyNum.Visible = False
                buttonLottralogy.Visible = True
                buttonCZodiac.Visible = False
                buttonLottralogy.Text = stringLottralogyNameArray(int32LottralogySignSelector)
                buttonLottralogy.ImageIndex = int32LottralogySignSelector
                comboboxMode.BackColor = Color.LightGoldenrodYellow
            Case stringconstCZodiac
                ' The sign is recomputed on entering this mode because the year handler only
                ' updates the sign while this mode is active. Year minus 1900, Mod 12, gives the
                ' index: 1900 and 1912 give 0, and 1987 gives 87 Mod 12 = 3.
                int32CZodiacSignSelector = (CInt(comboboxYear.SelectedItem) - 1900) Mod 12
                labelMonth.Visible = False
                labelDay.Visible = False
                labelYear.Visible = True
                labelSlash1.Visible = False
                labelSlash2.Visible = False
                labelLuckyNum.Visible = False
                comboboxMonth.Visible = False
                comboboxDay.Visible = False
                comboboxYear.Visible = True
                textboxLuckyNum.Visible = False
                buttonLottralogy.Visible = False
                ' The name and the image are read at the same index, so entry 0 of each belongs to
                ' the sign of 1900.
                buttonCZodiac.Text = stringconstCZodiacNamePrefix & stringCZodiacNameArray(int32CZodiacSignSelector)
                buttonCZodiac.ImageIndex = int32CZodiacSignSelector
                buttonCZodiac.Visible = True
                comboboxMode.BackColor = Color.MistyRose
                comboboxYear.BackColor = Color.MistyRose

            Case stringconstLuckyNum
                labelMonth.Visible = False
                labelDay.Visible = False
                labelYear.Visible = False
                labelSlash1.Visible = False
                labelSlash2.Visible = False
                labelLuckyNum.Visible = True
                comboboxMonth.Visible = False
                comboboxDay.Visible = False
                comboboxYear.Visible = False
                textboxLuckyNum.Visible = True
                buttonLottralogy.Visible = False
                buttonCZodiac.Visible = False
                ' RGB 225, 255, 225 is a pale green, matching the tint set on the lucky number
                ' box.
                comboboxMode.BackColor = Color.FromArgb(225, 255, 225)
                textboxLuckyNum.BackColor = Color.FromArgb(225, 255, 225)
        End Select

    End Sub

    ''' <summary>
    ''' Opens Lottra.chm from the folder the executable started in, at its table of contents. If
    ''' that folder can't be read, the user is told before the help call is made.
    ''' </summary>
    Private Sub HelpMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpMenuItem1.Click

        Dim stringCurrentDir As String = ""

        Try
            Dim stringCurrentDir2 As String = Application.StartupPath
            stringCurrentDir = stringCurrentDir2.ToString
        Catch ex As Exception
            MessageBox.Show("Error obtaining the current direcory:  " & ex.ToString)
            MessageBox.Show("Help file will not be available.")
        End Try

        Help.ShowHelp(Me, stringCurrentDir + "\Lottra.chm", HelpNavigator.TableOfContents)
    End Sub
    Private Sub comboboxMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles comboboxMode.SelectedIndexChanged
        ' Picking the mode that is already current returns at once, so the layout isn't rebuilt
        ' and focus doesn't jump.
        If stringCurrentMode = CStr(comboboxMode.SelectedItem) Then Exit Sub
        stringCurrentMode = CStr(comboboxMode.SelectedItem)

        ' The layout changes first because a hidden control can't take focus, and each mode's
        ' input only becomes visible here.
        subChangeMode()

        If stringCurrentMode = stringconstLottralogy Then
            buttonLottralogy.Focus()
        End If
        If stringCurrentMode = stringconstSpecialDate Then
            comboboxMonth.Focus()
        End If
        If stringCurrentMode = stringconstCZodiac Then
            comboboxYear.Focus()
        End If
        If stringCurrentMode = stringconstLuckyNum Then
            textboxLuckyNum.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Routes key presses in the lottery list to its click handler, so the keyboard can pick a
    ''' lottery type as the mouse does.
    ''' </summary>
    Private Sub listviewLotteryType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles listviewLotteryType.KeyPress
        listviewLotteryType_Click(sender, e)
    End Sub
    Private Sub comboboxYear_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles comboboxYear.SelectedIndexChanged
        ' Only zodiac mode reacts to a new year. In the other modes the stored sign goes stale
        ' until subChangeMode recomputes it when zodiac mode is entered.
        If stringCurrentMode = stringconstCZodiac Then
            int32CZodiacSignSelector = (CInt(comboboxYear.SelectedItem) - 1900) Mod 12

            buttonCZodiac.Text = stringconstCZodiacNamePrefix & stringCZodiacNameArray(int32CZodiacSignSelector)
            buttonCZodiac.ImageIndex = int32CZodiacSignSelector
            ' Once a year is chosen, focus moves to the button that generates numbers.
            buttonGenNums.Focus()
        End If


    End Sub

    Private Sub textboxLuckyNum_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles textboxLuckyNum.KeyPress
        ' Only allow numbers and backspaces in the lucky num textbox

        Dim stringValidChars As String = "0123456789" & vbBack

        ' IndexOf returns -1 for any character outside the ten digits and backspace. Setting
        ' Handled stops that character from reaching the box.
        If stringValidChars.IndexOf(e.KeyChar) = -1 Then e.Handled = True

    End Sub

    Private Sub textboxLuckyNum_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles textboxLuckyNum.TextChanged
        Dim int32Typed As Int32
        ' After typing "42", pasting "12ab" fails TryParse and the text is reset to "42". That
        ' reset raises TextChanged again, which parses cleanly, so the handler doesn't loop.
        If textboxLuckyNum.Text.Length > 0 Then
            ' Pasted text that is no number, or more digits than an Int32 holds, is refused as the
            ' key filter refuses a letter: the box goes back to the last number.
            If Int32.TryParse(textboxLuckyNum.Text, int32Typed) Then int32LuckyNum = int32Typed Else textboxLuckyNum.Text = int32LuckyNum.ToString
        Else
            ' An emptied box counts as lucky number 0.
            int32LuckyNum = 0
        End If
    End Sub

    ''' <summary>
    ''' Blocks the calling thread in both modes: silent mode sleeps 300 ms, and otherwise
    ''' WaitToComplete holds until the sound ends. Callers get a pause either way.
    ''' </summary>
    Private Sub subPlayWaveSound()
        If booleanSilentMode = True Then
            System.Threading.Thread.Sleep(300)
        Else
            My.Computer.Audio.Play(My.Resources.PopSound300, AudioPlayMode.WaitToComplete)
        End If

    End Sub

    ''' <summary>
    ''' Keeps booleanSilentMode in step with the check box, and subPlayWaveSound reads that flag on
    ''' every call.
    ''' </summary>
    Private Sub checkboxSilentMode_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles checkboxSilentMode.CheckedChanged
        If checkboxSilentMode.Checked Then
            booleanSilentMode = True
        Else
            booleanSilentMode = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps booleanMultipleNumbersPerDay in step with the check box on every change.
    ''' </summary>
    Private Sub checkboxMultipleNums_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles checkboxMultiplePicksPerDay.CheckedChanged
        If checkboxMultiplePicksPerDay.Checked Then
            booleanMultipleNumbersPerDay = True
        Else
            booleanMultipleNumbersPerDay = False
        End If

    End Sub


#Region "Check For Updates"

    ''' <summary>
    ''' Clears old temp files, downloads the version file, and compares its first line with
    ''' currentVersion. On a Yes answer it fetches the installer into NewVersionDownloadDestination,
    ''' starts it and ends the program. None of the ByRef arguments is assigned here.
    ''' </summary>
    Private Sub subCheckForNewVersion(ByRef currentVersion As String, ByRef newVersionDownloadLink As String, ByRef versionInfoLink As String, ByRef versionInfoDownloadDestinationFile As String, ByRef NewVersionDownloadDestination As String)
        Dim stringNewVersionInfo As String

        ' Attempt to delete old temp version files (if any exist)

        Try
            My.Computer.FileSystem.DeleteFile(versionInfoDownloadDestinationFile)
        Catch ex As Exception

        End Try

        Try
            My.Computer.FileSystem.DeleteFile(NewVersionDownloadDestination & "lottrasetup.exe")
        Catch ex As Exception

        End Try


        ' Download the file that contains the latest version information

        Try
            Me.Cursor = Cursors.WaitCursor
        Catch ex As Exception

        End Try


        Try
            ' The arguments are no user name or password, no progress dialog, a 10,000 ms timeout,
            ' and overwrite. On failure the user is warned, the cursor is restored and the check
            ' stops.
            My.Computer.Network.DownloadFile(versionInfoLink, versionInfoDownloadDestinationFile, "", "", False, 10000, True)
        Catch ex As Exception
            MessageBox.Show("Make sure that you have internet access." & Environment.NewLine & Environment.NewLine & "Error:  " & ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try

        ' Open the version information file and read the latest version number
        Using readVersionInfoFile As New StreamReader(versionInfoDownloadDestinationFile)
            ' Only the first line counts. An empty file makes ReadLine return Nothing, which VB
            ' compares as equal to "", so the user is told the version is current.
            stringNewVersionInfo = readVersionInfoFile.ReadLine
            readVersionInfoFile.Close()

            ' Delete the temp version info file before we exit
            My.Computer.FileSystem.DeleteFile(versionInfoDownloadDestinationFile)

            ' Compare the version number that the user is using with the latest
            ' version number listed at the version info file on the internet
            If stringNewVersionInfo <> currentVersion And stringNewVersionInfo <> "" Then
                ' Button2 makes No the default answer.
                Dim newVerSelection As DialogResult = MessageBox.Show("New version available." & Environment.NewLine &
                                                                  Environment.NewLine & "The version that you are using:  " & currentVersion & Environment.NewLine &
                                                                  "The latest available version is:  " & stringNewVersionInfo & Environment.NewLine &
                                                                  Environment.NewLine & "Do you wish to download and install the latest version?" & Environment.NewLine _
                                                                  , "Check for Updates", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If newVerSelection = Windows.Forms.DialogResult.Yes Then
                    Try
                        My.Computer.Network.DownloadFile(newVersionDownloadLink, NewVersionDownloadDestination & "lottrasetup.exe", "", "", False, 10000, True)
                        ' The installer is launched, then End stops the whole program at once,
                        ' skipping the later cursor reset and any form cleanup.
                        System.Diagnostics.Process.Start(NewVersionDownloadDestination & "lottrasetup.exe")
                        End
                    Catch ex As Exception
                        MessageBox.Show("Can't reach web site.  Please try again later." & Environment.NewLine &
                                        Environment.NewLine & "Error:  " & ex.Message, "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ' If the installer download or launch fails, the user is warned and the
                        ' sub returns. The cursor is left for the caller to restore.
                        Exit Sub
                    End Try
                End If
            Else
                MessageBox.Show("You are using the latest version.", "Check for Updates", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Using

        ' Reached after either message box or a No answer. The early-return paths handle the
        ' cursor on their own or leave it to the caller.
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub subCheckForUpdates(ByVal sender As Object, ByVal e As EventArgs) Handles UpdatesMenuItem.Click

        Dim stringDirectoryToPlaceNewVerSetup As String
        ' GetTempPath ends with a directory separator, so plain concatenation with "LVI.txt" and
        ' "lottrasetup.exe" forms valid paths.
        stringDirectoryToPlaceNewVerSetup = Path.GetTempPath.ToString

        Dim stringTempDirectory As String
        stringTempDirectory = Path.GetTempPath.ToString

        ' Repaints the form before the blocking network calls tie up the UI thread, so a
        ' half-drawn menu isn't left on screen.
        Me.Refresh()
        Me.Cursor = Cursors.WaitCursor

        subCheckForNewVersion(stringLottraCurrentVersion, stringLottraSetupURL, stringLottraVersionInfoURL, stringTempDirectory & "LVI.txt", stringDirectoryToPlaceNewVerSetup)

        Me.Cursor = Cursors.Default

    End Sub

#End Region

    Public Function getCPU_ID() As String
        'This code returns the CPU Processor Id 

        Dim CPU_Id As String = String.Empty

        ' Queries the Win32_Processor class through System.Management. With no instances the loop
        ' never runs and String.Empty is returned.
        Using moClass As ManagementClass = New ManagementClass("Win32_Processor"), moCollection As ManagementObjectCollection = moClass.GetInstances()
            For Each mo As ManagementObject In moCollection
                ' Only the first processor's ProcessorId is kept. Later instances are still walked
                ' so that each one gets disposed.
                If CPU_Id = String.Empty Then
                    CPU_Id = mo.Properties("ProcessorId").Value.ToString()
                End If
                mo.Dispose()
            Next
        End Using

        Return CPU_Id

    End Function

    ''' <summary>
    ''' Runs once, when the form is first shown. A minimised window is maximised first.
    ''' </summary>
    Private Sub Lottra_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown

        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Maximized
        End If

        ' The form is painted, then held for half a second, so the first look appears before the
        ' title changes and subInitBalls runs.
        Me.Refresh()
        System.Threading.Thread.Sleep(500)

        labelTitle.ForeColor = Color.LimeGreen
        labelTitle.Text = "The BIG Lotteries Number Picker"

        subInitBalls()
    End Sub

End Class
End Namespace
