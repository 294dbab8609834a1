' Shows the program's change log. When the form loads, RTF text kept in the project's resources
' fills its rich text box, and the close button shuts the form. A file-not-found failure only
' warns and leaves the form open, while any other failure shows the full exception text and closes
' the form.
Imports System.Windows.Forms
Imports System.IO


Namespace Lottra
Public Class ChangeLogRichTextBox

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' OK Button_Click event handler
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Cancel Button_Click event handler
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ChangeLogTextBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The Rtf setter parses this text as RTF, so malformed content throws and reaches the
            ' general handler below.
            Me.richtextboxChangeLog.Rtf = My.Resources.LottraChangeLog

        Catch ioe As FileNotFoundException
            MessageBox.Show("Lottra change log not found.", "No change log File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            MessageBox.Show("Help File Error:  " + ex.ToString, "No Help", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
        End Try
    End Sub

    Private Sub buttonChangeLogClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonChangeLogClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
