Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Tests the Help menu: update checks against an HTTP server process on loopback, the test button,
''' the help, change log and about windows, and the help balloons switch.
''' </summary>
Public Class HelpMenuTests
    Implements IDisposable

    Private ReadOnly formLottra As Lottra.Lottra
    ''' <summary>
    ''' A random folder under the temp path is the site root; it holds the setup file written in the
    ''' constructor and the version file that each server start writes.
    ''' </summary>
    Private ReadOnly stringSiteFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private processServer As Process
    Private stringServerUrl As String

    Public Sub New()
        subResetRegistry()
        formLottra = funcStartLottra()
        Directory.CreateDirectory(stringSiteFolder)
        File.WriteAllText(Path.Combine(stringSiteFolder, "lottrasetup.exe"), "Lottra setup")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        formLottra.Close()
        If processServer IsNot Nothing AndAlso Not processServer.HasExited Then processServer.Kill()
    End Sub

    ' Starts the update site stand-in on a free loopback port and points Lottra at it.
    Private Sub subStartUpdateServer(ByVal stringVersion As String)
        File.WriteAllText(Path.Combine(stringSiteFolder, "lottraversioninfo.txt"), stringVersion & Environment.NewLine)
        ' Port 0 lets the system choose a free port, and the listener stops at once so that the
        ' server process can bind that port.
        Dim listenerFree As New TcpListener(IPAddress.Loopback, 0)
        listenerFree.Start()
        Dim int32Port As Int32 = CType(listenerFree.LocalEndpoint, IPEndPoint).Port
        listenerFree.Stop()
        stringServerUrl = "http://127.0.0.1:" & int32Port
        ' These URLs are shared module fields, so they keep pointing at this server until the next
        ' test sets them again.
        Lottra.LottraModule.stringLottraVersionInfoURL = stringServerUrl & "/lottraversioninfo.txt"
        Lottra.LottraModule.stringLottraSetupURL = stringServerUrl & "/downloads_02/lottrasetup.exe"
        Dim stringServer As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(HelpMenuTests).Assembly.CodeBase).LocalPath), "UpdateServer.exe")
        ' Runs the server under mono with the port and the site folder as arguments, quoting the
        ' paths in case they hold spaces; output is redirected so that it can be read next.
        processServer = Process.Start(New ProcessStartInfo("mono", """" & stringServer & """ " & int32Port & " """ & stringSiteFolder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server writes its first line, so the menu click that follows is not
        ' sent before then.
        processServer.StandardOutput.ReadLine()
    End Sub

    <Fact>
    Public Sub CheckForUpdates_WithTheSameVersion_SaysItIsTheLatest()
        subStartUpdateServer(Lottra.LottraModule.stringLottraCurrentVersion)
        subAnswerDialogs(DialogResult.OK)
        formLottra.UpdatesMenuItem.PerformClick()
        Assert.Equal({"You are using the latest version."}, listDialogTexts)
    End Sub

    <Fact>
    Public Sub CheckForUpdates_WithANewerVersion_OffersTheDownload_AndOnYesFetchesTheSetup()
        subStartUpdateServer("9.9.9.9")
        ' No declines the download, so nothing is fetched in this process.
        subAnswerDialogs(DialogResult.No)
        formLottra.UpdatesMenuItem.PerformClick()
        Assert.Contains("The latest available version is:  9.9.9.9", listDialogTexts.Single())
        Dim stringTemp As String = Path.GetTempPath()
        ' Removing any old copy first means the text read afterwards can only come from the
        ' child's download.
        File.Delete(Path.Combine(stringTemp, "lottrasetup.exe"))
        ' On Yes the program starts the setup and ends, so that runs in a child process.
        funcRunChild("update " & stringServerUrl)
        Assert.Equal("Lottra setup", File.ReadAllText(Path.Combine(stringTemp, "lottrasetup.exe")))
    End Sub

    <Fact>
    Public Sub CheckForUpdates_WithTheServerStopped_ShowsTheConnectionErrorAndGoesOn()
        subStartUpdateServer("9.9.9.9")
        ' Killing the server and waiting for it to exit leaves nothing listening on the port, so
        ' the check cannot connect.
        processServer.Kill()
        processServer.WaitForExit()
        subAnswerDialogs(DialogResult.OK)
        formLottra.UpdatesMenuItem.PerformClick()
        Assert.StartsWith("Make sure that you have internet access.", listDialogTexts.Single())
        ' After the error the wait cursor must be gone, and the test button must still answer.
        Assert.Equal(Cursors.Default, formLottra.Cursor)
        formLottra.buttonTest.PerformClick()
        Assert.Equal(Environment.MachineName, formLottra.textboxTest2.Text)
    End Sub

    <Fact>
    Public Sub TestButton_FillsBothBoxes()
        formLottra.buttonTest.PerformClick()
        Assert.Equal(Environment.MachineName, formLottra.textboxTest2.Text)
        Assert.Equal(Environment.MachineName.Length.ToString(), formLottra.textboxTest.Text)
    End Sub

    <Fact>
    Public Sub HelpAboutAndChangeLog_OpenWithTheirText()
        subAnswerDialogs(DialogResult.Cancel, DialogResult.Cancel, DialogResult.Cancel)
        formLottra.HelpMenuItem1.PerformClick()
        formLottra.ViewChangeLogToolStripMenuItem.PerformClick()
        formLottra.AboutBoxMenuItem.PerformClick()
        ' These windows have no msgbox_text field, so the recorder keeps their window titles, in
        ' the order they opened.
        Assert.Equal({"Lottra Help", "Lottra™  Change Log", "About Lottra"}, listDialogTexts)
        Assert.Contains("Pick a lottery.", CType(listDialogForms(0), Lottra.HelpRichTextBox).richtextboxHelp.Text)
        Assert.Contains("Version 1.0.0.0", CType(listDialogForms(1), Lottra.ChangeLogRichTextBox).richtextboxChangeLog.Text)
        Assert.StartsWith("Version ", CType(listDialogForms(2), Lottra.LottraAbout).LabelVersion.Text)
    End Sub

    <Fact>
    Public Sub HelpBalloons_SwitchTheToolTips()
        formLottra.HelpBalloonToolStripMenuItem.PerformClick()
        ' The first click turns the balloons off from their starting state and the second turns
        ' them back on, with the tool tip following the menu check each time.
        Assert.False(formLottra.HelpBalloonToolStripMenuItem.Checked OrElse formLottra.ToolTip1.Active)
        formLottra.HelpBalloonToolStripMenuItem.PerformClick()
        Assert.True(formLottra.HelpBalloonToolStripMenuItem.Checked AndAlso formLottra.ToolTip1.Active)
    End Sub

End Class
