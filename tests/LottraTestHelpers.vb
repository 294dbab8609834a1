Imports System.Reflection

''' <summary>
''' Starts Lottra's main form as the program does, answers its dialogs and reaches its private
''' parts for the tests.
''' </summary>
Public Module LottraTestHelpers

    Public Const stringLottraKey As String = "HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra"
    Public listDialogTexts As New List(Of String)
    Public listDialogForms As New List(Of Form)
    Private queueAnswers As New Queue(Of DialogResult)
    Private timerDialogs As Timer

    ' The tests run this program in a child process for what ends the process with End: Exit, and
    ' the update's download and start of the setup file.
    Public Function Main(ByVal stringArgs() As String) As Int32
        If stringArgs(0) = "update" Then
            Lottra.LottraModule.stringLottraVersionInfoURL = stringArgs(1) & "/lottraversioninfo.txt"
            Lottra.LottraModule.stringLottraSetupURL = stringArgs(1) & "/downloads_02/lottrasetup.exe"
        End If
        Dim formLottra As Lottra.Lottra = funcStartLottra()
        If stringArgs(0) = "update" Then
            subAnswerDialogs(DialogResult.Yes, DialogResult.OK)
            formLottra.UpdatesMenuItem.PerformClick()
            Return 0
        End If
        If stringArgs(0) = "exit" Then
            formLottra.checkboxSilentMode.Checked = True
            formLottra.checkboxMultiplePicksPerDay.Checked = True
            formLottra.HelpBalloonToolStripMenuItem.PerformClick()
            formLottra.Location = New Point(120, 140)
            formLottra.buttonExit.PerformClick()
            Return 1
        End If
        Console.WriteLine("{0} {1} {2} {3} {4}", formLottra.checkboxSilentMode.Checked, formLottra.checkboxMultiplePicksPerDay.Checked,
                          formLottra.HelpBalloonToolStripMenuItem.Checked, formLottra.ToolTip1.Active, formLottra.Location)
        Return 0
    End Function

    Public Sub subResetRegistry()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\ALRORIO Software\Lottra", False)
    End Sub

    ' The trial start record as Lottra_Load writes it, for a trial begun int32DaysAgo days ago.
    Public Function funcTrialStartRecord(ByVal int32DaysAgo As Int32) As String
        Dim stringDays As String = (Date.Today.Subtract(New Date(1970, 1, 1)).Days - int32DaysAgo).ToString()
        Dim stringHexR As String = StrReverse(Lottra.LottraModule.funcGetMd5Hash(stringDays).ToUpper())
        Return stringHexR.Substring(16, 16) & stringDays & stringHexR.Substring(0, 16)
    End Function

    ' Runs this test program in a child process with these arguments, and returns its output.
    Public Function funcRunChild(ByVal stringArguments As String) As String
        Dim infoStart As New ProcessStartInfo("mono", """" & New Uri(GetType(LottraTestHelpers).Assembly.CodeBase).LocalPath & """ " & stringArguments)
        infoStart.UseShellExecute = False
        infoStart.RedirectStandardOutput = True
        Using processChild As Process = Process.Start(infoStart)
            Dim stringOutput As String = processChild.StandardOutput.ReadToEnd()
            processChild.WaitForExit()
            Assert.Equal(0, processChild.ExitCode)
            Return stringOutput.Trim()
        End Using
    End Function

    Public Function funcStartLottra() As Lottra.Lottra
        Dim formLottra As New Lottra.Lottra()
        formLottra.Show()
        subPumpUntil(Function() formLottra.labelTitle.Text = "The BIG Lotteries Number Picker")
        Return formLottra
    End Function

    ' Runs the message loop until funcDone is true, and fails the test if it never is.
    Public Sub subPumpUntil(ByVal funcDone As Func(Of Boolean), Optional ByVal int32Seconds As Int32 = 30)
        Dim dateLimit As DateTime = DateTime.Now.AddSeconds(int32Seconds)
        While Not funcDone() AndAlso DateTime.Now < dateLimit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(funcDone(), "Timed out waiting for the form.")
    End Sub

    ' Closes the dialogs that open from now on with these answers, in turn, and keeps their texts.
    Public Sub subAnswerDialogs(ByVal ParamArray resultAnswers() As DialogResult)
        queueAnswers = New Queue(Of DialogResult)(resultAnswers)
        listDialogTexts.Clear()
        listDialogForms.Clear()
        timerDialogs = New Timer With {.Interval = 200}
        AddHandler timerDialogs.Tick, AddressOf subAnswerDialog
        timerDialogs.Start()
    End Sub

    Private Sub subAnswerDialog(ByVal sender As Object, ByVal e As EventArgs)
        For Each formOpen As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If queueAnswers.Count > 0 AndAlso formOpen.Modal AndAlso formOpen.Visible AndAlso Not TypeOf formOpen Is Lottra.LottraSplash Then
                Dim fieldMessage As FieldInfo = formOpen.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                listDialogTexts.Add(If(fieldMessage Is Nothing, formOpen.Text, CStr(fieldMessage.GetValue(formOpen))))
                listDialogForms.Add(formOpen)
                formOpen.DialogResult = queueAnswers.Dequeue()
                Exit For
            End If
        Next
        If queueAnswers.Count = 0 Then timerDialogs.Stop()
    End Sub

    Public Function funcCallPrivate(ByVal formLottra As Lottra.Lottra, ByVal stringName As String, ByVal ParamArray objectArgs() As Object) As Object
        Return GetType(Lottra.Lottra).GetMethod(stringName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(formLottra, objectArgs)
    End Function

    ' Picks a row of the lottery list as a click does.
    Public Sub subPickLottery(ByVal formLottra As Lottra.Lottra, ByVal int32Index As Int32)
        formLottra.listviewLotteryType.Items(int32Index).Selected = True
        funcCallPrivate(formLottra, "listviewLotteryType_Click", formLottra.listviewLotteryType, EventArgs.Empty)
    End Sub

    ' The texts of the ten balls, 1 to 10, trimmed.
    Public Function funcBallTexts(ByVal formLottra As Lottra.Lottra) As String()
        Return Enumerable.Range(1, 10).Select(Function(int32Ball) formLottra.panelBallsWithLabels.Controls.Find("textboxBall" & int32Ball, True)(0).Text.Trim()).ToArray()
    End Function

    ' Picks a lottery and a special date, then presses Generate.
    Public Function funcGenerate(ByVal formLottra As Lottra.Lottra, ByVal int32Index As Int32) As String()
        subPickLottery(formLottra, int32Index)
        formLottra.comboboxYear.SelectedItem = "2024"
        formLottra.comboboxMonth.SelectedItem = " 7"
        formLottra.comboboxDay.SelectedItem = " 4"
        formLottra.buttonGenNums.PerformClick()
        Return funcBallTexts(formLottra)
    End Function

    Public Function funcShownBalls(ByVal formLottra As Lottra.Lottra) As String
        ' The numbers of the balls that show, e.g. "3 4 5 6 7 8"
        Dim listShown As New List(Of String)
        Dim int32Ball As Int32
        For int32Ball = 1 To 10
            If formLottra.panelBallsWithLabels.Controls("picboxBall" & int32Ball).Visible Then listShown.Add(int32Ball.ToString())
        Next
        Return String.Join(" ", listShown)
    End Function

End Module
