' Fills the About box from the assembly's metadata when it loads, and closes it when OK is
' clicked.
Imports System.Windows.Forms

Namespace Lottra
Public NotInheritable Class LottraAbout


#Region "Hidden Code"
    Private Sub AboutBox1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initialize all of the text displayed on the About Box.
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
#End Region

End Class
End Namespace
