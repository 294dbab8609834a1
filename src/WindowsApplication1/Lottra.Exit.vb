' Handles the exit button by running up to two Yes/No prompts before saving settings and ending
' the program. A prompt about unprinted saved numbers comes first, and answering No there cancels
' the whole exit. An unlicensed copy then gets a registration prompt that may open the web page.
' Only after both prompts are the window position and the two mode flags persisted.
Namespace WindowsApplication1
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

    Private Sub buttonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonExit.Click
        If int32NumOfSavedLines > 0 Then
            Dim stringDisplay As String
            Dim stringNum As String
            ' The count picks singular or plural wording: 1 gives "saved number that has", while 3
            ' gives "saved numbers that have".
            If int32NumOfSavedLines > 1 Then
                stringNum = " saved numbers that have not been printed.  "
            Else
                stringNum = " saved number that has not been printed.  "
            End If
            stringDisplay = "You have " + int32NumOfSavedLines.ToString + stringNum + _
                Environment.NewLine + Environment.NewLine + _
                "Click 'No' to return to Lottra to print any saved number(s)." + Environment.NewLine + _
                "Click 'Yes' to Exit now and discard any saved numbers."
            Dim stringTitle As String
            stringTitle = "Keep saved number(s)?."
            Dim iconExit As Integer
            iconExit = MessageBoxIcon.Exclamation
            Dim dialogResultExit As DialogResult
            dialogResultExit = MessageBox.Show(stringDisplay, stringTitle, _
                MessageBoxButtons.YesNo, iconExit)
            ' No leaves before any settings are saved, so the form stays open unchanged; Yes falls
            ' through and the saved numbers are dropped.
            If dialogResultExit = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        If booLicensed = False Then
            Dim stringDisplay As String
            stringDisplay = "Would you like to register Lottra before your trial period ends to make Lottra" _
                & Environment.NewLine & "fully functional and continue to use it without interruption?  Click Yes to register." _
                & Environment.NewLine
            Dim stringTitle As String
            stringTitle = "Register Lottra?"
            Dim iconExit As Integer
            iconExit = MessageBoxIcon.Question
            Dim dialogResultExit As DialogResult
            dialogResultExit = MessageBox.Show(stringDisplay, stringTitle, _
                MessageBoxButtons.YesNo, iconExit, MessageBoxDefaultButton.Button1)
            If dialogResultExit = Windows.Forms.DialogResult.Yes Then
                ' Any failure to launch the page is caught and ignored, so the exit continues
                ' either way.
                Try
                    Cursor = Cursors.AppStarting
                    System.Diagnostics.Process.Start(stringLottraWebPageURL)
                    Cursor = Cursors.Default
                Catch ex As Exception
                End Try
            End If
        End If
        My.Settings.MainFormLocation = Me.Location
        My.Settings.SilentMode = booleanSilentMode
        My.Settings.MultipleNums = booleanMultipleNumbersPerDay
        My.Settings.Save()
        ' Settings are saved before closing because the End statement after Close stops the whole
        ' process at once.
        Me.Close()
        End
    End Sub

End Class
End Namespace
