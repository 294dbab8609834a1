Imports System.Windows.Forms

Namespace Lottra
Public NotInheritable Class LottraReg

    ''' <summary>
    ''' Stores the name, serial and registration key where Lottra_Load reads them. The key is
    ''' checked only there, at the next start.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Try
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyRegName", textboxRegName.Text)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keySerial", textboxSerial.Text)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\ALRORIO Software\Lottra", "keyRegCode", textboxRegCode.Text)
        Catch z As Exception
            MessageBox.Show("Error writing registry" & Environment.NewLine & z.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonCancel.Click
        Me.Close()
    End Sub

End Class
End Namespace
