Namespace WindowsApplication1
Public NotInheritable Class LottraAbout

    ''' <summary>
    ''' On load, the labels are filled from the application's assembly information, so they change
    ''' when those assembly attributes change.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LabelVersion.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OKButton.Click
        ' Closing the form is the only way this code dismisses the dialog.
        Me.Close()
    End Sub

End Class
End Namespace
