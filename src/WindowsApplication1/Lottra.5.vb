Option Explicit On
Option Strict On
Namespace WindowsApplication1
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

    Private Sub bttnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnPrint.Click
        If int32NumOfSavedLines = 0 Then
            MessageBox.Show("There are no saved numbers to print.", "No Saved Numbers", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim dr1 As System.Windows.Forms.DialogResult
        Dim dr2 As System.Windows.Forms.DialogResult
        Dim z1 As Integer
        If checkboxPrintDates.Checked = True Then
            z1 = 1
        Else
            z1 = 3
        End If
        stringWholePage = stringPrintHeader
        Dim y1 As Integer
        Dim x1 As Integer = 0
        y1 = 0
        For x1 = 0 To int32NumOfSavedLines - 1
            For y1 = z1 To CInt(arrayPrint(x1, 0)) 'put coordinates to upper bound using y
                stringWholePage += arrayPrint(x1, y1) & "  "
            Next
            stringWholePage += Environment.NewLine
            stringWholePage += Environment.NewLine
        Next
        PrintDialog1.Document = PrintDocument1
        dr1 = PrintDialog1.ShowDialog()
        If dr1 = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
        Me.Focus()
        Dim stringMessage As String
        Dim stringTitle As String
        stringMessage = "OK to clear saved number(s)?" & Environment.NewLine & Environment.NewLine & "Click 'Yes' button to clear numbers that were just printed." & Environment.NewLine & "Click 'No' button to keep saved numbers for re-printing."
        stringTitle = "Clear saved number(s)?"
        dr2 = MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If dr2 = Windows.Forms.DialogResult.Yes Then
            bttnPrint.ImageIndex = -1
            bttnPrint.Text = "Print"
            bttnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            int32NumOfSavedLines = 0
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawString(stringWholePage, New Font("Microsoft Sans Serif", 12, FontStyle.Regular), Brushes.Black, 100, 100)
    End Sub

    Private Sub bttnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnSave.Click
        Dim stringMessage As String
        Dim stringTitle As String
        Dim int1 As Integer
        Dim y1 As Integer
        Dim x1 As Integer
        y1 = 1
        x1 = int32NumOfSavedLines
        Dim stringDay As String
        Dim stringMonth As String
        stringDay = "0" & Date.Today.Day.ToString
        stringDay = stringDay.Substring(stringDay.Length - 2)
        stringMonth = "0" & Date.Today.Month
        stringMonth = stringMonth.Substring(stringMonth.Length - 2)
        arrayPrint(x1, y1) = stringMonth & "/" & stringDay & "/" & Date.Today.Year
        y1 = y1 + 1
        arrayPrint(x1, y1) = stringCol2SavedAtGenTime
        y1 = y1 + 1
        For int1 = y1 To y1 + int32NumbersOnThisLine - 1 'put coordinates to upper bound using y
            Select Case int32LottoArray(int1 - y1)
                Case 201, 202, 203, 204
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 200
                    arrayPrint(x1, int1) = "JQKA".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case 301, 302, 303, 304
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 300
                    arrayPrint(x1, int1) = "DCHS".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case 401, 402, 403, 404, 405, 406
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 400
                    arrayPrint(x1, int1) = "ROYGBP".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case 501, 502
                    int32LottoArray(int1 - y1) = int32LottoArray(int1 - y1) - 500
                    arrayPrint(x1, int1) = "HT".Substring(int32LottoArray(int1 - y1) - 1, 1).ToString
                Case Else
                    arrayPrint(x1, int1) = int32LottoArray(int1 - y1).ToString
            End Select
        Next
        arrayPrint(x1, int1) = stringLotteryDisplayedName
        arrayPrint(x1, 0) = int1.ToString
        x1 = x1 + 1
        int32NumOfSavedLines = x1
        If int32NumOfSavedLines >= 20 Then
            stringMessage = "You have " & int32NumOfSavedLines.ToString & " saved numbers ready to print.  You must print them now in order to save more."
            stringTitle = "Saved number(s) area full"
            MessageBox.Show(stringMessage, stringTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        bttnPrint.Text = "Print   " & int32NumOfSavedLines.ToString.PadLeft(2)
        bttnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        bttnPrint.ImageIndex = 0
        bttnSave.Enabled = False
    End Sub
End Class
End Namespace
